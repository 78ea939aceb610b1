' Stand-in for the Access database engine (OleDb with Microsoft.ACE.OLEDB.12.0): Mono's
' System.Data.OleDb throws on every call. Compiled in off Windows, these types win over
' System.Data's and hand the work on to SQLite (Mono.Data.Sqlite) on the file named by the
' connection string's Data Source.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb
    Public Class OleDbConnection
        Friend Sqlite As New SqliteConnection()
        Public Property ConnectionString As String

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            Me.ConnectionString = connectionString
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Sqlite.State
            End Get
        End Property

        ' Opens only an existing file, as Access does.
        Public Sub Open()
            Dim cs As New DbConnectionStringBuilder() With {.ConnectionString = ConnectionString}
            Sqlite.ConnectionString = New SqliteConnectionStringBuilder() With {.DataSource = cs("Data Source"), .FailIfMissing = True}.ConnectionString
            Sqlite.Open()
        End Sub

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbCommand
        Friend Sqlite As New SqliteCommand()
        Private _connection As OleDbConnection

        Public Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
                Sqlite.Connection = value.Sqlite
            End Set
        End Property

        Public Property CommandText As String
            Get
                Return Sqlite.CommandText
            End Get
            Set(ByVal value As String)
                Sqlite.CommandText = value
            End Set
        End Property

        ' AddWithValue and Clear; ? placeholders take the values in the order they were added.
        Public ReadOnly Property Parameters As SqliteParameterCollection
            Get
                Return Sqlite.Parameters
            End Get
        End Property

        Public Function ExecuteNonQuery() As Integer
            Return Sqlite.ExecuteNonQuery()
        End Function

        Public Function ExecuteScalar() As Object
            Return Sqlite.ExecuteScalar()
        End Function

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader With {.Sqlite = Sqlite.ExecuteReader()}
        End Function
    End Class

    Public Class OleDbDataReader
        Friend Sqlite As SqliteDataReader

        Default Public ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return Sqlite(name)
            End Get
        End Property

        Public Function Read() As Boolean
            Return Sqlite.Read()
        End Function

        Public Sub Close()
            Sqlite.Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Public Property SelectCommand As OleDbCommand

        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Return New SqliteDataAdapter(SelectCommand.Sqlite).Fill(dataTable)
        End Function
    End Class
End Namespace
