Imports System.IO
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient

''' <summary>
''' Holds one MySQL command and adapter and one OleDb command and adapter that the database methods
''' reuse. Each call replaces the command text and connection that the previous call set, so calls
''' on one instance must not overlap.
''' </summary>
Public Class Pelvivel
    ''' <summary>
    ''' Shared by all the MySQL methods, and each call sets Connection and CommandText on it.
    ''' Parameters, Transaction and CommandType stay as the last call that touched them left them.
    ''' </summary>
    Dim cmd As New MySqlCommand
    ''' <summary>
    ''' OleDb command used by addAccess, updateAccess and getTableAccess.
    ''' </summary>
    Dim cmdDb As New OleDbCommand
    Dim daDb As New OleDbDataAdapter
    ''' <summary>
    ''' getTable, getCon, getRep and get_last_added_id reuse this adapter with cmd as its select
    ''' command, so any parameters already on cmd are sent with the query.
    ''' </summary>
    Dim da As New MySqlDataAdapter

    ''' <summary>
    ''' Holds the result of the latest GetField or CheckExist lookup and is replaced on each call.
    ''' </summary>
    Dim _tbl As New DataTable
    ''' <summary>
    ''' Statement text built by the helper methods; a method whose parameter is named sql shadows
    ''' it, since VB names ignore case.
    ''' </summary>
    Dim Sql As String

    ''' <summary>
    ''' Field buffer for FPrepare and Fadd: column 1 holds the column name, 2 the value text and 3
    ''' the type code. After FRefresh, rows 1 to 20 are used, so at most 20 fields fit.
    ''' </summary>
    Dim myfield(20, 3) As String
    ''' <summary>
    ''' Next free row in myfield; Fadd reads rows 1 to counter - 1.
    ''' </summary>
    Dim counter As Integer
    ''' <summary>
    ''' Affected row count stored by Fadd.
    ''' </summary>
    Dim result As Integer = 0
    ''' <summary>
    ''' Loop index used by Fadd; the other methods declare their own local i.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Starts a new field list and must be called before the first FPrepare, so that rows begin at
    ''' 1, where Fadd starts reading. Old entries are overwritten, not erased.
    ''' </summary>
    Public Sub FRefresh()
        counter = 1
    End Sub
    '0 = string
    '1 = formated
    Public Sub FPrepare(ByVal finame As String, ByVal fivalue As String, ByVal Fivalue1 As Integer)
        ' Stores one column and value in the next myfield row. Type 0 values go through replace
        ' and are quoted later by Fadd; any other type, such as a number, is inserted as written.
        ' A 21st call after FRefresh runs past the array bounds.
        myfield(counter, 1) = finame
        If Fivalue1 = 0 Then
            myfield(counter, 2) = replace(fivalue)
        Else
            myfield(counter, 2) = fivalue
        End If
        ' The type code is stored as text, and Fadd compares it back with 0 through VB conversion.
        myfield(counter, 3) = Fivalue1
        counter = counter + 1
    End Sub
    ''' <summary>
    ''' Builds one Insert from the rows stored by FPrepare. Example: after FRefresh,
    ''' FPrepare("name","O'Neil",0) and FPrepare("qty","5",1), Fadd(con,"T") runs Insert into T (
    ''' name,qty ) Values ( 'O''Neil',5 ). counter is not reset, so calling again without FRefresh
    ''' repeats the same fields.
    ''' </summary>
    Public Function Fadd(ByVal con As MySqlConnection, ByVal Tblname As String) As Boolean
        Sql = "Insert into " & Tblname & " ( "

        ' Rows 1 to counter - 1 hold the fields, so a counter of 3 means two fields.
        For i = 1 To counter - 1
            Sql += myfield(i, 1)
            ' A comma follows every name except the last.
            If i < (counter - 1) Then
                Sql += ","
            End If
        Next

        Sql += " ) Values ( "

        For i = 1 To counter - 1
            ' Type 0 values are wrapped in single quotes; replace already doubled their inner
            ' quotes in FPrepare.
            If myfield(i, 3) = 0 Then
                Sql = Sql & "'" & myfield(i, 2) & "'"
            Else
                Sql += myfield(i, 2)
            End If
            If i < (counter - 1) Then
                Sql += ","
            End If
        Next

        Sql += " )"

        Try
            With cmd
                ' State 0 is ConnectionState.Closed. The connection is opened here and closed
                ' again after both success and failure.
                If con.State = 0 Then
                    con.Open()
                End If
                cmd.Connection = con
                cmd.CommandText = Sql
                result = cmd.ExecuteNonQuery()
                con.Close()
                Fadd = True
            End With

        Catch ex As Exception
            ' Any failure, including a statement the server rejects, closes the connection and
            ' yields False.
            con.Close()
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Counts rows with count(*) through ExecuteScalar and converts the scalar to Long on return.
    ''' Nothing opens the connection here, so it must already be open, and errors reach the caller.
    ''' </summary>
    Public Function Total_Record_Count(ByVal con As MySqlConnection, ByVal Tblname As String) As Long
        Sql = "Select count(*) as totalrecord from " & Tblname
        With cmd
            .Connection = con
            .CommandType = CommandType.Text
            .CommandText = Sql
        End With

        Total_Record_Count = cmd.ExecuteScalar
    End Function

    Public Function add(ByVal sql As String, _
                        ByVal _img As System.Drawing.Image, _
                        ByVal con As MySqlConnection, _
                        ByRef pTrans As MySqlTransaction) As Boolean
        Dim i As Integer = 0
        Dim ms As New MemoryStream
        cmd.Parameters.Clear()
        If Not _img Is Nothing Then
            ' Saving as JPEG re-encodes the image, whatever its source format.
            _img.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
            Dim arr() As Byte
            arr = ms.ToArray
            ms.Close()
            cmd.Parameters.AddWithValue("@img", arr)
        Else
            cmd.Parameters.AddWithValue("@img", DBNull.Value)
        End If
        With cmd
            .Connection = con
            .Transaction = pTrans
            .CommandType = CommandType.Text
            .CommandText = sql
        End With

        i = cmd.ExecuteNonQuery

        If i Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Same steps as the transactional add, for an update statement; returns True when at least one
    ''' row changed.
    ''' </summary>
    Public Function update(ByVal sql As String, _
                           ByVal _img As System.Drawing.Image, _
                           ByVal con As MySqlConnection, _
                           ByRef pTrans As MySqlTransaction) As Boolean
        Dim i As Integer = 0
        Dim ms As New MemoryStream
        cmd.Parameters.Clear()
        If Not _img Is Nothing Then
            _img.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
            Dim arr() As Byte
            arr = ms.ToArray
            ms.Close()
            cmd.Parameters.AddWithValue("@img", arr)
        Else
            cmd.Parameters.AddWithValue("@img", DBNull.Value)
        End If
        With cmd
            .Connection = con
            .Transaction = pTrans
            .CommandType = CommandType.Text
            .CommandText = sql
        End With

        i = cmd.ExecuteNonQuery

        If i Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Opens the connection if it is closed and runs sql inside pTrans without clearing Parameters,
    ''' so any left on cmd travel with it. Any count of zero or more gives True, so a delete that
    ''' matches no rows still reports True; exceptions propagate.
    ''' </summary>
    Public Function delete(ByVal sql As String, _
                           ByVal con As MySqlConnection, _
                           ByRef pTrans As MySqlTransaction) As Boolean
        Dim i As Integer = 0

        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        With cmd
            .Connection = con
            .Transaction = pTrans
            .CommandType = CommandType.Text
            .CommandText = sql
        End With

        i = cmd.ExecuteNonQuery

        If i >= 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    Public Function add(ByVal sql As String, _
                        ByVal _img As System.Drawing.Image, _
                        ByVal con As MySqlConnection, _
                        ByVal bypasscheck As Boolean) As Boolean
        Try
            ' The statement's quotes delimit its values, so only its backslashes are escaped.
            If bypasscheck = False Then
                sql = sql.Replace("\", "\\")
            End If
            Dim i As Integer = 0
            Dim ms As New MemoryStream
            cmd.Parameters.Clear()
            If Not _img Is Nothing Then
                _img.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                Dim arr() As Byte
                arr = ms.ToArray
                ms.Close()
                cmd.Parameters.AddWithValue("@img", arr)
            Else
                cmd.Parameters.AddWithValue("@img", DBNull.Value)
            End If
            With cmd
                .Connection = con
                .CommandText = sql
            End With

            i = cmd.ExecuteNonQuery

            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' OleDb version of add. OleDb binds parameters by position, so the first placeholder in sql
    ''' receives the image bytes or DBNull. The connection must be open, and True means no
    ''' exception, whatever the row count.
    ''' </summary>
    Public Function addAccess(ByVal sql As String, _
                        ByVal _img As System.Drawing.Image, _
                        ByVal con As OleDbConnection) As Boolean
        Try

            Dim i As Integer = 0
            Dim ms As New MemoryStream
            cmdDb.Parameters.Clear()
            If Not _img Is Nothing Then
                _img.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                Dim arr() As Byte
                arr = ms.ToArray
                ms.Close()
                cmdDb.Parameters.AddWithValue("@img", arr)
            Else
                cmdDb.Parameters.AddWithValue("@img", DBNull.Value)
            End If
            With cmdDb
                .Connection = con
                .CommandText = sql
            End With

            i = cmdDb.ExecuteNonQuery


            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function
    ''' <summary>
    ''' Opens the connection when it is closed and leaves it open afterwards. Otherwise it matches
    ''' the bypasscheck overload, without any backslash change.
    ''' </summary>
    Public Function add(ByVal sql As String, _
                        ByVal _img As System.Drawing.Image, _
                        ByVal con As MySqlConnection) As Boolean
        Try
            If con.State = ConnectionState.Closed Then
                con.Open()
            End If

            Dim i As Integer = 0
            Dim ms As New MemoryStream
            cmd.Parameters.Clear()
            If Not _img Is Nothing Then
                _img.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                Dim arr() As Byte
                arr = ms.ToArray
                ms.Close()
                cmd.Parameters.AddWithValue("@img", arr)
            Else
                cmd.Parameters.AddWithValue("@img", DBNull.Value)
            End If
            With cmd
                .Connection = con
                .CommandText = sql
            End With

            i = cmd.ExecuteNonQuery


            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Runs sql with whatever parameters are already on cmd, opening the connection if needed; True
    ''' means no exception.
    ''' </summary>
    Public Function add(ByVal sql As String, ByVal con As MySqlConnection) As Boolean
        Try
            If con.State = ConnectionState.Closed Then
                con.Open()
            End If

            Dim i As Integer = 0
            With cmd
                .Connection = con
                .CommandText = sql
            End With
            i = cmd.ExecuteNonQuery
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function UpdateField(ByVal con As MySqlConnection, _
                                ByVal Tblname As String, _
                                ByVal FieldName1 As String, _
                                ByVal Ty1 As String, _
                                ByVal Field1 As String, _
                                ByVal FieldName2 As String, _
                                ByVal Ty2 As String, _
                                ByVal Fvalue As String) As Boolean


        Dim i As Integer = 0


        Sql = "Update " & Tblname & " SET "
        ' Clearing first keeps parameters from earlier calls on the shared command out of this
        ' statement.
        cmd.Parameters.Clear()

        Select Case LCase(Ty2)
            Case "s"
                Sql = Sql & FieldName2 & " = @Fvalue"
                cmd.Parameters.AddWithValue("@Fvalue", Fvalue)
            Case "n"
                Sql = Sql & FieldName2 & " = " & Fvalue & ""
        End Select

        ' The Where clause follows SET, so the value part has to be built first.
        Select Case LCase(Ty1)
            Case "s"
                Sql = Sql & " Where " & FieldName1 & " = @Field1"
                cmd.Parameters.AddWithValue("@Field1", Field1)
            Case "n"
                Sql = Sql & " Where " & FieldName1 & " = " & Field1
        End Select

        Try
            If con.State = ConnectionState.Closed Then
                con.Open()
            End If
            With cmd
                cmd.Connection = con
                cmd.CommandText = Sql
                i = cmd.ExecuteNonQuery
            End With
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Inserts a single-column row, using the same s and n codes as UpdateField. The connection is
    ''' opened before the statement is built and closed after the attempt, whether it succeeds or
    ''' fails. A failure to open throws instead of returning False, because it happens outside the
    ''' Try.
    ''' </summary>
    Public Function addField(ByVal con As MySqlConnection, _
                             ByVal Tblname As String, _
                             ByVal FieldName As String, _
                             ByVal Ty As String, _
                             ByVal Value As String) As Boolean
        Dim i As Integer = 0

        If con.State = ConnectionState.Closed Then
            con.Open()
        End If
        Sql = "Insert into  " & Tblname & " ( "
        cmd.Parameters.Clear()
        Select Case LCase(Ty)
            Case "s"
                Sql = Sql & FieldName & " ) Values (@Value)"
                cmd.Parameters.AddWithValue("@Value", Value)
            Case "n"
                Sql = Sql & FieldName & " ) Values (" & Value & ")"
        End Select

        Try
            With cmd

                cmd.Connection = con
                cmd.CommandText = Sql
                i = cmd.ExecuteNonQuery
                con.Close()

            End With
            Return True
        Catch ex As Exception
            con.Close()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' OleDb update with positional image binding that returns True only when at least one row
    ''' changed; the connection must be open. On an exception the parameters are cleared before
    ''' False is returned.
    ''' </summary>
    Public Function updateAccess(ByVal sql As String, _
                                 ByVal _img As System.Drawing.Image, _
                                 ByVal con As OleDbConnection) As Boolean

        Try
            Dim i As Integer = 0
            Dim ms As New MemoryStream
            cmdDb.Parameters.Clear()
            If Not _img Is Nothing Then
                _img.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                Dim arr() As Byte
                arr = ms.ToArray
                ms.Close()
                cmdDb.Parameters.AddWithValue("@img", arr)
            Else
                cmdDb.Parameters.AddWithValue("@img", DBNull.Value)
            End If
            With cmdDb
                .Connection = con
                .CommandText = sql
            End With

            i = cmdDb.ExecuteNonQuery
            If i <> 0 Then
                Return True
            Else
                Return False
            End If
        Catch ex As Exception
            cmdDb.Parameters.Clear()
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Binds the image before opening the connection, then runs sql. Returns True only for a
    ''' nonzero count, and False for no match or for any exception, after which the parameters are
    ''' cleared.
    ''' </summary>
    Public Function update(ByVal sql As String, _
                           ByVal _img As System.Drawing.Image, _
                           ByVal con As MySqlConnection) As Boolean
        Try
            Dim i As Integer = 0
            Dim ms As New MemoryStream
            cmd.Parameters.Clear()
            If Not _img Is Nothing Then
                _img.Save(ms, System.Drawing.Imaging.ImageFormat.Jpeg)
                Dim arr() As Byte
                arr = ms.ToArray
                ms.Close()
                cmd.Parameters.AddWithValue("@img", arr)
            Else
                cmd.Parameters.AddWithValue("@img", DBNull.Value)
            End If

            If con.State = ConnectionState.Closed Then
                con.Open()
            End If

            With cmd
                .Connection = con
                .CommandText = sql
            End With

            i = cmd.ExecuteNonQuery

            If i <> 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception
            cmd.Parameters.Clear()
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Runs sql through exeQuery and returns True only when rows were removed. exeQuery gives
    ''' Nothing on failure, which converts to 0 here, so a failed delete and a delete that matches
    ''' nothing both return False.
    ''' </summary>
    Public Function delete(ByVal sql As String, ByVal con As MySqlConnection) As Boolean
        If con.State = ConnectionState.Closed Then
            con.Open()
        End If

        Dim i As Integer = 0
        i = exeQuery(sql, con)
        If i > 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Prepares text for a single-quoted SQL literal by doubling backslashes, then doubling single
    ''' quotes. Example: a\'b becomes a\\''b. No return type is declared, so the result is an
    ''' Object.
    ''' </summary>
    Public Function replace(ByVal sql As String)
        sql = sql.Replace("\", "\\")
        sql = sql.Replace("'", "''")
        sql = sql.Replace(Chr(34), Chr(34))

        replace = sql
    End Function

    ''' <summary>
    ''' Runs sql on the connection as given, without opening it or clearing parameters; True means
    ''' no exception.
    ''' </summary>
    Public Function exeQueryBoolean(ByVal sql As String, _
                                    ByVal con As MySqlConnection) As Boolean
        Dim i As Integer = 0
        Try
            With cmd
                .Connection = con
                .CommandText = sql
                i = cmd.ExecuteNonQuery
            End With
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the affected row count. On an exception the Catch does nothing and the function
    ''' ends, so the caller receives Nothing.
    ''' </summary>
    Public Function exeQuery(ByVal sql As String, _
                             ByVal con As MySqlConnection)
        Dim i As Integer = 0
        Try
            With cmd
                .Connection = con
                .CommandText = sql
                i = cmd.ExecuteNonQuery
            End With
            Return i
        Catch ex As Exception

        End Try
    End Function
    ''' <summary>
    ''' Reads the EnvValue column of the first row and returns an empty string for DBNull or empty
    ''' text; the array must hold at least one row.
    ''' </summary>
    Private Function CheckEnvValue(ByVal Rowdts() As Data.DataRow)
        Dim EnvValue As String
        If Rowdts(0)("EnvValue").Equals(DBNull.Value) Or Rowdts(0)("EnvValue").Equals("") Then
            EnvValue = ""
        Else
            EnvValue = Rowdts(0)("EnvValue")
        End If
        Return EnvValue
    End Function


    ''' <summary>
    ''' Loads the whole result of sql into a new DataTable through the shared OleDb command and
    ''' adapter. Fill opens a closed connection itself and closes it again, so callers need not open
    ''' it. The DataTable comes back as an Object.
    ''' </summary>
    Public Function getTableAccess(ByVal sql As String, _
                                    ByVal con As OleDbConnection)

        Dim dt As New DataTable
        With cmdDb
            .Connection = con
            .CommandText = sql
        End With

        daDb.SelectCommand = cmdDb
        daDb.Fill(dt)

        getTableAccess = dt
    End Function

    ''' <summary>
    ''' Main MySQL query path, used by GetField, CheckExistByField, CheckExistByFieldCountRow and
    ''' CheckExistBySql. It reuses cmd as is, so parameters the caller added just before are bound
    ''' into this query. Errors from Fill are rethrown to the caller.
    ''' </summary>
    Public Function getTable(ByVal sql As String, ByVal con As MySqlConnection)
        Dim dt As New DataTable

        Try

            With cmd
                .Connection = con
                .CommandText = sql
            End With

            da.SelectCommand = cmd
            da.Fill(dt)

        Catch ex As Exception
            Throw
        End Try
        getTable = dt
    End Function

    ''' <summary>
    ''' Same loading path as getTable, for the connection passed as controlcon and without a Catch
    ''' block.
    ''' </summary>
    Public Function getCon(ByVal sql As String, ByVal controlcon As MySqlConnection)
        Dim dt As New DataTable

        With cmd
            .Connection = controlcon
            .CommandText = sql
        End With

        da.SelectCommand = cmd
        da.Fill(dt)

        getCon = dt
    End Function

    ''' <summary>
    ''' Same loading path as getTable, for the connection passed as con4rep.
    ''' </summary>
    Public Function getRep(ByVal sql As String, ByVal con4rep As MySqlConnection)
        Dim dt As New DataTable

        With cmd
            .Connection = con4rep
            .CommandText = sql
        End With

        da.SelectCommand = cmd
        da.Fill(dt)

        getRep = dt
    End Function

    ''' <summary>
    ''' Parses the text as a Double and formats it with grouping and two decimals, at least two
    ''' integer digits. Under a culture with comma grouping, 1234.5 gives 1,234.50 and 5 gives
    ''' 05.00. Empty text comes back unchanged, and non-numeric text throws from Double.Parse.
    ''' </summary>
    Public Function FormatString2Number(ByVal txt As String)
        If txt.Length > 0 Then
            txt = String.Format("{0:0,0.00}", Double.Parse(txt))
        End If
        Return txt
    End Function

    ''' <summary>
    ''' Reads every value of FieldName and returns the one in the last row the server sent back. The
    ''' query has no ordering, so the result follows the server's row order. An empty table returns
    ''' Nothing, which as a Long is 0.
    ''' </summary>
    Public Function get_last_added_id(ByVal con As MySqlConnection, ByVal Tblname As String, ByVal FieldName As String) As Long
        Dim dt As New DataTable

        Sql = "select " & FieldName & " from " & Tblname
        With cmd
            .Connection = con
            .CommandText = Sql
        End With
        da.SelectCommand = cmd
        da.Fill(dt)

        If dt.Rows.Count > 0 Then
            get_last_added_id = dt.Rows(dt.Rows.Count - 1).Item(0)
        Else
            get_last_added_id = Nothing
        End If

    End Function

    ''' <summary>
    ''' Same as the overload above, with the table qualified as pdbName.Tblname, for example
    ''' shop.orders.
    ''' </summary>
    Public Function get_last_added_id(ByVal con As MySqlConnection, ByVal Tblname As String, ByVal FieldName As String, ByVal pdbName As String) As Long
        Dim dt As New DataTable

        Sql = "select " & FieldName & " from " & pdbName & "." & Tblname
        With cmd
            .Connection = con
            .CommandText = Sql
        End With
        da.SelectCommand = cmd
        da.Fill(dt)

        If dt.Rows.Count > 0 Then
            get_last_added_id = dt.Rows(dt.Rows.Count - 1).Item(0)
        Else
            get_last_added_id = Nothing
        End If

    End Function

    Public Function GetField(ByVal con As MySqlConnection, _
                             ByVal Tblname As String, _
                             ByVal FieldName As String, _
                             ByVal Ty As String, _
                             ByVal SearchValue As String, _
                             ByVal field2return As String, _
                             ByRef Returnvalue As String) As Boolean


        Dim condition = ""
        cmd.Parameters.Clear()
        Select Case LCase(Ty)
            Case "s"
                condition = " Where " & FieldName & " = @SearchValue"
                cmd.Parameters.AddWithValue("@SearchValue", SearchValue)
            Case "n"
                condition = " Where " & FieldName & " = " & SearchValue
        End Select

        Sql = "Select * from " & Tblname & condition

        _tbl = getTable(Sql, con)

        If _tbl.Rows.Count >= 1 Then
            ' ToString turns a DBNull column into an empty string.
            Returnvalue = _tbl.Rows(0).Item(field2return).ToString
            Return True
        Else
            Return False
        End If
    End Function


    ''' <summary>
    ''' Same as the single-key GetField, reading from pdbName.Tblname.
    ''' </summary>
    Public Function GetField(ByVal con As MySqlConnection, _
                             ByVal Tblname As String, _
                             ByVal FieldName As String, _
                             ByVal Ty As String, _
                             ByVal SearchValue As String, _
                             ByVal field2return As String, _
                             ByRef Returnvalue As String, _
                             ByVal pdbName As String) As Boolean


        Dim condition = ""
        cmd.Parameters.Clear()
        Select Case LCase(Ty)
            Case "s"
                condition = " Where " & FieldName & " = @SearchValue"
                cmd.Parameters.AddWithValue("@SearchValue", SearchValue)
            Case "n"
                condition = " Where " & FieldName & " = " & SearchValue
        End Select

        Sql = "Select * from " & pdbName & "." & Tblname & condition

        _tbl = getTable(Sql, con)

        If _tbl.Rows.Count >= 1 Then
            Returnvalue = _tbl.Rows(0).Item(field2return).ToString
            Return True
        Else
            Return False
        End If
    End Function

    Public Function GetField(ByVal con As MySqlConnection, _
                          ByVal Tblname As String, _
                          ByVal FieldName As String, _
                          ByVal Ty As String, _
                          ByVal SearchValue As String, _
                          ByVal FieldName2 As String, _
                          ByVal Ty2 As String, _
                          ByVal SearchValue2 As String, _
                          ByVal field2return As String, _
                          ByRef Returnvalue As String) As Boolean


        Dim condition = ""
        cmd.Parameters.Clear()
        Select Case LCase(Ty)
            Case "s"
                condition = " Where " & FieldName & " = @SearchValue"
                cmd.Parameters.AddWithValue("@SearchValue", SearchValue)
            Case "n"
                condition = " Where " & FieldName & " = " & SearchValue
        End Select

        Select Case LCase(Ty2)
            Case "s"
                condition = condition & " and " & FieldName2 & " = @SearchValue2"
                cmd.Parameters.AddWithValue("@SearchValue2", SearchValue2)
            Case "n"
                condition = condition & " and " & FieldName2 & " = " & SearchValue2
        End Select

        Sql = "Select * from " & Tblname & condition

        _tbl = getTable(Sql, con)

        If _tbl.Rows.Count >= 1 Then
            Returnvalue = _tbl.Rows(0).Item(field2return).ToString
            Return True
        Else
            Return False
        End If
    End Function
    '------------------------------------------------Checking start here
    'ID以外の情報で検索
    Public Function CheckExistByField(ByVal con As MySqlConnection, _
                                      ByVal Tblname As String, _
                                      ByVal FieldName1 As String, _
                                      ByVal Ty1 As String, _
                                      ByVal Field1 As String, _
                                      ByVal FieldName2 As String, _
                                      ByVal Ty2 As String, _
                                      ByVal Field2 As String) As Boolean
        ' Returns True when at least one row matches both conditions. Example: name s Ann with age
        ' n 30 gives Where name = @Field1 AND age = 30. An empty FieldName2 writes no AND, so Ty2
        ' must then be neither s nor n to keep the comparison out too.
        Dim condition As String = ""
        cmd.Parameters.Clear()
        Select Case LCase(Ty1)
            Case "s"
                condition = " Where " & FieldName1 & " = @Field1"
                cmd.Parameters.AddWithValue("@Field1", Field1)
            Case "n"
                condition = " Where " & FieldName1 & " = " & Field1
        End Select

        If FieldName2.Length > 0 Then
            condition = condition & " AND " & FieldName2
        End If

        Select Case LCase(Ty2)
            Case "s"
                condition = condition & " = @Field2"
                cmd.Parameters.AddWithValue("@Field2", Field2)
            Case "n"
                condition = condition & " = " & Field2
        End Select

        Sql = "Select * from " & Tblname & condition

        _tbl = getTable(Sql, con)

        If _tbl.Rows.Count >= 1 Then
            Return True
        Else
            Return False
        End If
    End Function
    '-------------------------------
    'DataRowを返さない
    Public Function CheckExistByField(ByVal con As MySqlConnection, _
                                      ByVal Tblname As String, _
                                        ByVal FieldName1 As String, _
                                        ByVal Ty1 As String, _
                                        ByVal Field1 As String) As Boolean
        ' Single-condition existence check that loads every matching row and tests whether any
        ' came back.
        Dim condition = ""
        cmd.Parameters.Clear()
        Select Case LCase(Ty1)
            Case "s"
                condition = " Where " & FieldName1 & " = @Field1"
                cmd.Parameters.AddWithValue("@Field1", Field1)
            Case "n"
                condition = " Where " & FieldName1 & " = " & Field1
        End Select

        Sql = "Select * from " & Tblname & condition

        _tbl = getTable(Sql, con)

        If _tbl.Rows.Count >= 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Same check, run against DBName.Tblname.
    ''' </summary>
    Public Function CheckExistByField(ByVal con As MySqlConnection, _
                                  ByVal Tblname As String, _
                                    ByVal FieldName1 As String, _
                                    ByVal Ty1 As String, _
                                    ByVal Field1 As String, _
                                    ByVal DBName As String) As Boolean
        Dim condition = ""
        cmd.Parameters.Clear()
        Select Case LCase(Ty1)
            Case "s"
                condition = " Where " & FieldName1 & " = @Field1"
                cmd.Parameters.AddWithValue("@Field1", Field1)
            Case "n"
                condition = " Where " & FieldName1 & " = " & Field1
        End Select

        Sql = "Select * from " & DBName & "." & Tblname & condition

        _tbl = getTable(Sql, con)

        If _tbl.Rows.Count >= 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Returns the number of matching rows, or 0 when none match, by loading them all rather than
    ''' counting on the server.
    ''' </summary>
    Public Function CheckExistByFieldCountRow(ByVal con As MySqlConnection, _
                                     ByVal Tblname As String, _
                                       ByVal FieldName1 As String, _
                                       ByVal Ty1 As String, _
                                       ByVal Field1 As String) As Integer
        Dim condition = ""
        cmd.Parameters.Clear()
        Select Case LCase(Ty1)
            Case "s"
                condition = " Where " & FieldName1 & " = @Field1"
                cmd.Parameters.AddWithValue("@Field1", Field1)
            Case "n"
                condition = " Where " & FieldName1 & " = " & Field1
        End Select

        Sql = "Select * from " & Tblname & condition

        _tbl = getTable(Sql, con)

        Return _tbl.Rows.Count
    End Function


    ''' <summary>
    ''' Deletes every matching row in a single statement, with no lookup first. Returns True
    ''' whenever the statement runs, even if nothing matched; the connection must be open.
    ''' </summary>
    Public Function CheckExistAndDeleteAll(ByVal con As MySqlConnection, _
                                         ByVal Tblname As String, _
                                           ByVal FieldName1 As String, _
                                           ByVal Ty1 As String, _
                                           ByVal Field1 As String) As Boolean
        Dim condition = ""
        Dim i As Integer

        cmd.Parameters.Clear()
        Select Case LCase(Ty1)
            Case "s"
                condition = " Where " & FieldName1 & " = @Field1"
                cmd.Parameters.AddWithValue("@Field1", Field1)
            Case "n"
                condition = " Where " & FieldName1 & " = " & Field1
        End Select


        Sql = "Delete from " & Tblname & condition

        Try
            With cmd
                .Connection = con
                .CommandType = CommandType.Text
                .CommandText = Sql
            End With

            i = cmd.ExecuteNonQuery
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function


    ''' <summary>
    ''' True when the caller's query returns at least one row; sql runs with any parameters already
    ''' on cmd.
    ''' </summary>
    Public Function CheckExistBySql(ByVal con As MySqlConnection, ByVal sql As String) As Boolean

        _tbl = getTable(sql, con)

        If _tbl.Rows.Count >= 1 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' OleDb counterpart that loads through getTableAccess.
    ''' </summary>
    Public Function CheckExistBySqlAccess(ByVal con As OleDbConnection, ByVal sql As String) As Boolean

        _tbl = getTableAccess(sql, con)

        If _tbl.Rows.Count >= 1 Then
            Return True
        Else
            Return False
        End If
    End Function
End Class
