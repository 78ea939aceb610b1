Imports System.Reflection
Imports MySql.Data.MySqlClient
Imports InstantCoupon

' What the main window's and Settings' tests share: a fresh ibsg.accdb beside the program, the
' server on MariaDB (hosts/start.sh), the PDF queue, and a timer that answers the program's
' message boxes (their texts are kept in Messages) and hands other dialogs to OnDialog.
Module Fixture
    ''' <summary>
    ''' Filled by Answer_Tick with the text of each message box it closes. FreshFile clears it, so a
    ''' test's Assert.Contains sees every box shown since that test's FreshFile, in any order.
    ''' </summary>
    Public Messages As New List(Of String)
    ''' <summary>
    ''' A one-shot handler: Answer_Tick clears it before calling it, so it answers only the first
    ''' modal form that is not a message box. A test sets it again for each further dialog.
    ''' </summary>
    Public OnDialog As Action(Of Form)
    ''' <summary>
    ''' Five folders up from the test build's output folder. FreshFile finds
    ''' 001_InstantCoupon/data/ibsg.sql under it.
    ''' </summary>
    Public ReadOnly Root As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../.."))
    ''' <summary>
    ''' FreshFile stores it encrypted as rpass, and the Settings tests type it in as the root
    ''' password.
    ''' </summary>
    Public Const SshPassword As String = "coupontest"
    ' The server's database reached directly, not through the program's tunnel.
    Const ServerDb As String = "server=127.0.0.1; port=3306; user id=root; password=YOUR_DB_PASSWORD; database=ibsg"
    ''' <summary>
    ''' The ticks only run while the test's thread pumps messages, either in a modal dialog's loop
    ''' or in Application.DoEvents. That is how a box opened inside PerformClick gets answered, so
    ''' the click can return.
    ''' </summary>
    Private WithEvents Answer As New Timer With {.Interval = 100}

    Private Sub Answer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answer.Tick
        ' ToList takes a copy, because closing a form inside the loop changes
        ' Application.OpenForms.
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList
            If f.GetType.Name = "MessageBoxForm" Then
                ' The text is read by reflection from the box's non-public instance field
                ' msgbox_text. The box is then closed, which ends its modal loop.
                Messages.Add(CStr(f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f)))
                f.Close()
            ElseIf f.Modal AndAlso OnDialog IsNot Nothing Then
                ' The handler is cleared before it runs, so a dialog it opens, or a later tick
                ' while this form is still open, is not handed to it a second time.
                Dim act = OnDialog
                OnDialog = Nothing
                act(f)
            End If
        Next
    End Sub

    ''' <summary>A new ibsg.accdb from data/ibsg.sql; with connected, its settings name this machine's server.</summary>
    Sub FreshFile(Optional ByVal connected As Boolean = True)
        Messages.Clear()
        Answer.Start()
        ' The tunnel and both connections are closed first, so nothing from the previous test is
        ' still attached to the old file or server when the file is rebuilt.
        If sshclient.IsConnected Then sshclient.Disconnect()
        con.Close()
        dbcon.Close()
        Dim file As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ibsg.accdb")
        IO.File.Delete(file)
        ' The local database is built again from the SQL dump by the sqlite3 command-line tool.
        ' Shell waits for it to finish, so dbcon opens the complete file.
        Shell("sqlite3 '" & file & "' < '" & Root & "/001_InstantCoupon/data/ibsg.sql'")
        dbcon.Open()
        ' With connected False, the settings stay as the dump has them. The test-connection test
        ' relies on this to get its missing-password and missing-IP messages.
        If connected Then
            ' Port 3307 matches con below. Slots f1 and f2 give keys F1 and F2 policies 1 and 2,
            ' which the main-window tests read back.
            SetSetting("ip", "127.0.0.1")
            SetSetting("port", "3307")
            SetSetting("testconnection", True)
            SetSetting("rpass", passwordEncrypt(SshPassword, salt))
            SetSetting("f1_name", "1 Hour")
            SetSetting("f1_id", "1")
            SetSetting("f2_name", "1 Day")
            SetSetting("f2_id", "2")
            SetSetting("f2_reg", True)
            SetSetting("cpprefix", "T")
            SetSetting("iprinter", "CouponPDF")
            SetSetting("placename", "Test Hotel")
            SetSetting("internetmessage", "Free WiFi")
        End If
        con.ConnectionString = "server=127.0.0.1; port=3307; user id=root; password=YOUR_DB_PASSWORD; database=ibsg"
        ' This runs after every SetSetting, so the program's globals are loaded from the values
        ' just written.
        ModReadSetting()
    End Sub

    Sub Shell(ByVal command As String)
        ' The command goes through sh -c so that redirection such as < works. WaitForExit makes
        ' each call finish before the test goes on.
        Using p As Process = Process.Start(New ProcessStartInfo("sh", "-c """ & command & """") With {.UseShellExecute = False})
            p.WaitForExit()
        End Using
    End Sub

    Sub SetSetting(ByVal column As String, ByVal value As Object)
        DBcmd.Connection = dbcon
        ' The column name is pasted into the statement, while the value is bound to its single ?
        ' placeholder.
        DBcmd.CommandText = "Update ibsgsetting set " & column & " = ? where id = 1"
        DBcmd.Parameters.Clear()
        DBcmd.Parameters.AddWithValue("@v", value)
        DBcmd.ExecuteNonQuery()
        ' The parameter is cleared again so that the shared DBcmd does not carry it into
        ' LocalScalar or into the program's own use of DBcmd.
        DBcmd.Parameters.Clear()
    End Sub

    Function LocalScalar(ByVal sql As String) As Object
        ' This uses the program's shared DBcmd on dbcon, so dbcon must be open. FreshFile opens it
        ' and ShowMain closes it.
        DBcmd.Connection = dbcon
        DBcmd.CommandText = sql
        Return DBcmd.ExecuteScalar
    End Function

    ''' <summary>The rows of the server's account table for logins with this prefix, newest last.</summary>
    Function Accounts(ByVal prefix As String) As DataTable
        Dim dt As New DataTable
        Using server As New MySqlConnection(ServerDb)
            ' The left join leaves info as DBNull for an account with no account_info row.
            ' Ordering by a_id puts the newest row last.
            Using da As New MySqlDataAdapter("select a.a_login, a.a_passwd, a.p_id, i.a_id as info from account a left join account_info i on i.a_id = a.a_id where a_login like @p order by a.a_id", server)
                ' The prefix becomes a LIKE pattern, so "T" matches every login that starts with
                ' T.
                da.SelectCommand.Parameters.AddWithValue("@p", prefix & "%")
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>
    ''' Empties both server tables, so a later call to Accounts sees only the accounts made after
    ''' this one.
    ''' </summary>
    Sub ClearAccounts()
        Using server As New MySqlConnection(ServerDb)
            server.Open()
            Call New MySqlCommand("delete from account_info; delete from account", server).ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>The text of the slips that the PDF queue printed after 'since', waiting for count of them.</summary>
    Function Slips(ByVal since As Date, ByVal count As Integer) As List(Of String)
        Dim found As New List(Of String)
        ' Waits for up to 60 rounds of half a second each, roughly 30 seconds.
        For i As Integer = 1 To 60
            ' DoEvents keeps the program's windows and the Answer timer running while the test
            ' waits for the printer.
            Application.DoEvents()
            ' Only PDFs written at or after since are taken, oldest first. Callers pass a time one
            ' second before their click.
            Dim files = IO.Directory.GetFiles("/tmp/cups-pdf", "*.pdf").Where(Function(f) IO.File.GetLastWriteTime(f) >= since).OrderBy(Function(f) IO.File.GetLastWriteTime(f)).ToList
            If files.Count >= count Then
                ' The extra half second lets the last PDF finish being written before pdftotext
                ' reads it.
                Threading.Thread.Sleep(500)
                For Each f In files
                    Shell("pdftotext '" & f & "' '" & f & ".txt'")
                    found.Add(IO.File.ReadAllText(f & ".txt"))
                Next
                ' Returns every matching file, which may be more than count.
                Return found
            End If
            Threading.Thread.Sleep(500)
        Next
        ' On timeout found is still empty, because it is only filled when enough files appear. A
        ' caller's Single then fails.
        Return found
    End Function

    Sub Key(ByVal f As Form, ByVal k As Keys)
        ' The form's protected OnKeyDown is called by reflection, which raises its key handling
        ' without real keyboard input. DoEvents then lets the resulting updates run.
        f.GetType.GetMethod("OnKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {New KeyEventArgs(k)})
        Application.DoEvents()
    End Sub

    Function ShowMain() As coupon
        Dim f As New coupon
        dbcon.Close()
        f.Show()
        ' DoEvents lets Load and the first paint run before the test reads the window's labels.
        Application.DoEvents()
        Return f
    End Function
End Module
