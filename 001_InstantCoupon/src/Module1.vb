Imports System.Data.OleDb
Imports System.Globalization
Imports System.Security.Cryptography
Imports System.Text
Imports MySql.Data.MySqlClient
Imports Renci.SshNet

''' <summary>
''' Program-wide state: ModReadSetting loads the settings row into these public fields, and forms
''' read and change them directly. openServer then Opendatabase bring up the server link. Each
''' database has one shared command object, so every use sets Connection, CommandText and parameters
''' afresh.
''' </summary>
Module Module1
    ' Server database, reached through the SSH tunnel on 127.0.0.1:ServerPort.
    Public con As New MySqlConnection
    Public cmd As New MySqlCommand
    ' The program's own file ibsg.accdb beside the exe.
    Public dbcon As New OleDbConnection("Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & My.Application.Info.DirectoryPath & "\ibsg.accdb")
    ''' <summary>
    ''' Shared by every local query here and in Login; a method that adds parameters clears them
    ''' again so a later query sends no leftover value.
    ''' </summary>
    Public DBcmd As New OleDbCommand
    Public dr As OleDbDataReader
    ' Not connected until openServer or Setting's test connects it.
    Public cnninfo As New PasswordConnectionInfo("localhost", "root", "")
    Public sshclient As New SshClient(cnninfo)

    ''' <summary>
    ''' True once Opendatabase has opened con, and cleared by any tunnel or database failure. It is
    ''' also loaded from the testconnection column.
    ''' </summary>
    Public Testconnection As Boolean
    Public serverConnect As Boolean
    Public license As Boolean
    Public isDebug As Boolean = Debugger.IsAttached
    Public CouponSelect As Integer
    ' Per slot 0 to 5: 1 name, 2 ID required, 3 policy id.
    Public policyName(5, 3) As String
    Public ServerIp As String = ""
    ''' <summary>
    ''' Local end of the tunnel. openServer converts it with CUInt, so a non-numeric value throws
    ''' there and counts as a failed connection.
    ''' </summary>
    Public ServerPort As String = ""
    Public Prefix As String = ""
    Public MaxcharPassword As Integer
    ''' <summary>
    ''' 10 raised to MaxcharPassword: cplen 6 gives 1000000, and an empty cplen gives 0 digits and
    ''' 1. Integer holds this only for cplen 0 to 9.
    ''' </summary>
    Public Maxpassword As Integer
    Public lastnumber As Long
    Public iPrinter As String = ""
    Public ifont As String = ""
    Public isize As Single
    Public printertype As Integer
    Public line1 As String = ""
    Public line2 As String = ""
    Public salt As String = "ibsg"
    Public serverUrl As String = My.Settings.serverUrl
    Public policyreturn As String = ""
    Public PolicyReturnid As String = ""

    ' A trial prints this many coupons at the most.
    Const TrialCoupons As Integer = 50
    ''' <summary>
    ''' The SSH root password, decrypted from rpass by ModReadSetting and read only by openServer.
    ''' </summary>
    Dim rpass As String = ""

    ''' <summary>
    ''' Reads the settings row with id 1. The loop body runs once per row, so a missing row leaves
    ''' every field at its earlier value. Column names are built per slot, so slot 0 reads f1_name,
    ''' f1_reg and f1_id.
    ''' </summary>
    Sub ModReadSetting()
        DBcmd.Connection = dbcon
        DBcmd.CommandText = "Select * from ibsgsetting where id =1"
        dr = DBcmd.ExecuteReader
        Do While dr.Read
            For i As Integer = 0 To 5
                policyName(i, 1) = dr("f" & (i + 1) & "_name").ToString
                policyName(i, 2) = CBool(dr("f" & (i + 1) & "_reg"))
                policyName(i, 3) = dr("f" & (i + 1) & "_id").ToString
            Next
            ServerIp = dr("ip").ToString
            ServerPort = dr("port").ToString
            Testconnection = CBool(dr("testconnection"))
            MaxcharPassword = Val(dr("cplen").ToString)
            Maxpassword = 10 ^ MaxcharPassword
            Prefix = dr("cpprefix").ToString
            lastnumber = Val(dr("lastnumber").ToString)
            iPrinter = dr("iprinter").ToString
            ifont = dr("ifont").ToString
            isize = Val(dr("isize").ToString)
            printertype = Val(dr("ipapersize").ToString)
            line1 = dr("placename").ToString
            line2 = dr("internetmessage").ToString
            rpass = passwordDecrypt(dr("rpass").ToString, salt)
        Loop
        dr.Close()
    End Sub

    ' The tunnel of Setting.Button2 from the saved settings, then the database.
    Sub openServer()
        Try
            If sshclient.IsConnected Then sshclient.Disconnect()
            cnninfo = New PasswordConnectionInfo(ServerIp, "root", rpass)
            sshclient = New SshClient(cnninfo)
            Dim port As New ForwardedPortLocal("127.0.0.1", CUInt(ServerPort), "127.0.0.1", 3306)
            sshclient.Connect()
            sshclient.AddForwardedPort(port)
            port.Start()
            serverConnect = True
        Catch ex As Exception
            ' Any failure, from the port conversion to the forward, clears both flags and skips
            ' Opendatabase.
            serverConnect = False
            Testconnection = False
            Exit Sub
        End Try
        Opendatabase()
    End Sub

    ''' <summary>
    ''' Only a Closed connection is opened. load_policy sits inside the same Try, so a failing
    ''' policy query also leaves Testconnection False.
    ''' </summary>
    Sub Opendatabase()
        Try
            If con.State = ConnectionState.Closed Then con.Open()
            Testconnection = True
            PolicyList.load_policy()
        Catch ex As Exception
            Testconnection = False
        End Try
    End Sub

    Function getTable(ByVal sql As String) As DataTable
        Return New Pelvivel().getTable(sql, con)
    End Function

    ' Gives the date in the culture's calendar, in the form MySQL takes.
    Function GetDate(ByVal culture As String, ByVal datetext As String) As String
        ' CDate reads datetext in the current culture, so the same text can give different dates
        ' on machines set to different cultures.
        Return CDate(datetext).ToString("yyyy-MM-dd HH:mm:ss", New CultureInfo(culture))
    End Function

    ''' <summary>
    ''' Counts every saved coupon in ibsguser, so the trial ends once 50 rows exist.
    ''' </summary>
    Function check_exceed() As Boolean
        DBcmd.Connection = dbcon
        DBcmd.CommandText = "Select count(*) from ibsguser"
        Return CInt(DBcmd.ExecuteScalar) >= TrialCoupons
    End Function

    Sub Update_ibsgsetting()
        DBcmd.Connection = dbcon
        DBcmd.CommandText = "Update ibsgsetting set lastnumber = ? where id = 1"
        DBcmd.Parameters.Clear()
        DBcmd.Parameters.AddWithValue("@lastnumber", lastnumber)
        DBcmd.ExecuteNonQuery()
        DBcmd.Parameters.Clear()
    End Sub

    Function getVersion() As String
        Return "Instant Coupon " & getrealversion()
    End Function

    ' The V1.00 form that UpdateEngine compares.
    Function getrealversion() As String
        With My.Application.Info.Version
            ' Minor and Build are joined with no separator: version 1.0.0 gives V1.00 and 1.2.3
            ' gives V1.23.
            Return "V" & .Major & "." & .Minor & .Build
        End With
    End Function

    ''' <summary>
    ''' Uses the key and IV from MakeAes, so the same text and key always give the same Base64
    ''' string; passwordDecrypt reverses it.
    ''' </summary>
    Function passwordEncrypt(ByVal text As String, ByVal key As String) As String
        Using aes As Aes = MakeAes(key)
            Dim data As Byte() = Encoding.UTF8.GetBytes(text)
            Return Convert.ToBase64String(aes.CreateEncryptor.TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function

    Function passwordDecrypt(ByVal text As String, ByVal key As String) As String
        If text.Length = 0 Then Return ""
        Using aes As Aes = MakeAes(key)
            Dim data As Byte() = Convert.FromBase64String(text)
            Return Encoding.UTF8.GetString(aes.CreateDecryptor.TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function

    Private Function MakeAes(ByVal key As String) As Aes
        Dim aes As Aes = Aes.Create
        ' SHA-256 of the key text gives 32 bytes, an AES-256 key, and its first 16 bytes serve as
        ' the IV.
        Dim hash As Byte() = SHA256.Create.ComputeHash(Encoding.UTF8.GetBytes(key))
        aes.Key = hash
        aes.IV = hash.Take(16).ToArray
        Return aes
    End Function

    ' One-way, for the admin password (adpass).
    Function Encrypt(ByVal text As String) As String
        ' The salt is prepended before hashing, and Login compares the Base64 result with the
        ' stored adpass.
        Return Convert.ToBase64String(SHA256.Create.ComputeHash(Encoding.UTF8.GetBytes(salt & text)))
    End Function
End Module
