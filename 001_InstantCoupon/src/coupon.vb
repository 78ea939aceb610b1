' Issues printed login coupons. On load it checks the license, reads settings and connects to the
' server database. The operator picks one of six policy slots with F1–F6, then presses Button2 or
' F9 to create accounts. Each coupon gets a numbered login and a random numeric password, which
' createuser writes to the server and to the local database; only a fully saved coupon is printed.
' Printing builds the shared textToPrint string through PrintHeader and ItemsToBePrinted, and
' PrintDocument1_PrintPage draws it page by page using the shared pos offset.
Imports System.Text
Imports System.Drawing.Printing

Imports TcRegister

Public Class coupon
    ''' <summary>
    ''' Reused by save_user_inaccess and createuser and overwritten on every call, so it only holds
    ''' the statement currently being run.
    ''' </summary>
    Dim sql As String
    Dim item As New Pelvivel
    ''' <summary>
    ''' Carries each step's result inside createuser, and Button2 reuses it for the overall result
    ''' of one coupon.
    ''' </summary>
    Dim done As Boolean
    Dim id As Long
    ''' <summary>
    ''' Class-level counters shared by several methods: firsttimepick loops with i,
    ''' save_user_inaccess stores a row count in it, and Button2 stores the policy number in it.
    ''' Button2 hands i to createuser by value before save_user_inaccess overwrites it.
    ''' </summary>
    Dim i, j As Integer
    Dim l As Long
    Dim loginName As String
    Dim loginPassword As String
    Dim paperId As String
    ''' <summary>
    ''' PrintHeader resets it, ItemsToBePrinted appends to it, and PrintDocument1_PrintPage consumes
    ''' it, so these must run in that order for each coupon.
    ''' </summary>
    Dim textToPrint As String
    ''' <summary>
    ''' Character width used to centre header lines and cut the room line; the star separators are
    ''' col + 10 = 40 characters.
    ''' </summary>
    Dim col As Integer = 30
    Dim found As Boolean
    ''' <summary>
    ''' Offset in textToPrint where the next page starts; it goes back to 0 after the last page so
    ''' the next coupon prints from its beginning.
    ''' </summary>
    Dim pos As Integer

    Private Sub coupon_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        sshclient.Disconnect()
    End Sub

    ''' <summary>
    ''' Ignores an empty entry. Clearing and refocusing the box lets rooms be typed one after
    ''' another with Enter.
    ''' </summary>
    Public Sub addroom()
        If TctxtRoom.Txt.Length > 0 Then
            ListBox1.Items.Add(TctxtRoom.Txt)
            TctxtRoom.Txt = ""
            TctxtRoom.Focus()
        End If

    End Sub
    ''' <summary>
    ''' F1–F6 map to policy slots 0–5 through CouponSelect, and the key name is passed to init for
    ''' display. Enter in the room box adds the room and swallows the key.
    ''' </summary>
    Private Sub coupon_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Select Case Me.ActiveControl.Name
                    Case "TctxtRoom"
                        addroom()
                        e.SuppressKeyPress = True
                End Select

            Case Keys.F1
                CouponSelect = 0
                init("F1")
            Case Keys.F2
                CouponSelect = 1

                init("F2")
            Case Keys.F3
                CouponSelect = 2

                init("F3")
            Case Keys.F4
                CouponSelect = 3

                init("F4")
            Case Keys.F5
                CouponSelect = 4

                init("F5")
            Case Keys.F6
                CouponSelect = 5

                init("F6")
            Case Keys.F9
                Button2.PerformClick()

            Case Keys.PageUp
                ' Val returns 0 for non-numeric text, so "abc" becomes -1; the check below then
                ' resets it to "1" and beeps.
                notxt.Txt = Val(notxt.Txt) - 1
                If Val(notxt.Txt) < 1 Then
                    notxt.Txt = "1"
                    Beep()
                End If
                updateno()
            Case Keys.PageDown
                ' No upper limit is applied when stepping up.
                notxt.Txt = Val(notxt.Txt) + 1
                updateno()
        End Select

    End Sub
    Public Sub updateno()
        ' Sends Home then Shift+End to the focused control, which selects its whole text so the
        ' next typed value replaces it.
        SendKeys.Send("{home}+{END}")
    End Sub
    Public Sub serverStatus()
        ' Button6, the reconnect button, is enabled only while there is no working connection.
        If Testconnection Then

            CheckBox2.Checked = True
            Button6.Enabled = False
        Else
            CheckBox2.Checked = False
            Button6.Enabled = True
        End If
    End Sub
    Sub check_license()
        Dim trequest As New TcRegister.TCRegister
        Dim state As Integer
        ' A negative state and zero both leave the program unlicensed and tag the title; only a
        ' positive state sets license to True.
        Try
            state = trequest.ZZcheck_license("ITCP", True, "ibsg.accdb")
            Select Case state
                Case Is < 0
                    MsgBox("มัปัญหากับค่าลงทะเบียน....ให้ไปที่ Setting ภายใต้หัวข้อลงทะเบียน แล้วกด Update การลงทะเบียนใหม่", , "")
                    license = False
                    Me.Text = Me.Text & "  [ชุดทดลอง]  "

                Case 0
                    MsgBox("ชุดทดลองการใช้งาน....ท่านสามารถลงทะเบียนได้ที่เมนู Setting ภายใต้หัวข้อลงทะเบียน", , "")
                    license = False
                    Me.Text = Me.Text & "  [ชุดทดลอง]  "
                Case Is > 0
                    license = True
            End Select
        Catch ex As Exception
            ' The End that follows terminates the whole application, so a failure here never
            ' returns to coupon_Load.
            license = False
            MsgBox("ไม่สามารถเชื่อมต่อ Database ของโปรแกรม Instant Coupon....กรุณาติดต่อผู้จัดจำหน่าย", , "หมายเหตุ")
            End

        End Try

    End Sub
    Private Sub coupon_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any exception skips every remaining step and only shows the message, so a failed
        ' dbcon.Open leaves both databases unopened.
        Try
            Me.Text = getVersion()
            check_license()

            dbcon.Open()

            ModReadSetting()

            ' In debug mode Testconnection is forced off, so no server connection is attempted
            ' below.
            If isDebug Then Testconnection = False
            con.ConnectionString = "AllowBatch=True; server= 127.0.0.1; port= " & ServerPort & ";  user id=root; password=YOUR_DB_PASSWORD; database=ibsg; "


            If Testconnection Then
                openServer()
                serverStatus()
            End If
        Catch ex As Exception
            MsgBox("มีปัญหาในการอ่านข้อมูล " & ControlChars.CrLf & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Finds the first slot 0–5 whose column 3 has text and sends the matching F-key, so
    ''' coupon_KeyDown selects it as if the operator had pressed it. Runs from coupon_Shown, after
    ''' the form is displayed. If no slot has a value, it shows the message.
    ''' </summary>
    Sub firsttimepick()
        For i = 0 To 5
            If policyName(i, 3) = Nothing Then
                Continue For
            ElseIf policyName(i, 3).Length > 0 Then
                Panel1.Enabled = True
                Select Case i
                    Case 0
                        SendKeys.Send("{F1}")
                    Case 1
                        SendKeys.Send("{F2}")
                    Case 2
                        SendKeys.Send("{F3}")
                    Case 3
                        SendKeys.Send("{F4}")
                    Case 4
                        SendKeys.Send("{F5}")
                    Case 5
                        SendKeys.Send("{F6}")
                End Select

                Exit Sub
            End If

        Next

        MsgBox("ไม่ได้กำหนด Policy ที่จะใช้งาน...ท่านสามารถกำหนดได้ที่หัวข้อ Settings", , "หมายเหตุ")

    End Sub
    Public Sub init(ByVal mytext As String)


        ' Column 3 becomes Label6, which Button2 converts with CInt into the policy id. Column 2
        ' decides whether the ID panel is shown, and column 1 is the name. For example, F3 sets
        ' CouponSelect to 2 and reads policyName(2, 1..3). An empty slot only beeps and keeps the
        ' previous selection.
        If Len(policyName(CouponSelect, 3)) > 0 Then
            updateno()

            If policyName(CouponSelect, 2) Then
                Panel3.Visible = True
                TcTxtID.Focus()
            Else
                Panel3.Visible = False

            End If
            Label2.Text = policyName(CouponSelect, 1)
            CheckBox1.Checked = policyName(CouponSelect, 2)
            Label6.Text = policyName(CouponSelect, 3)
            Label5.Text = mytext
            Panel1.Enabled = True
        Else

            Beep()
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' ShowDialog blocks until the login form closes, so serverStatus then reflects the
        ' connection that form left.
        Login.ShowDialog()
        serverStatus()
    End Sub
    Function save_user_inaccess(ByVal login As String, ByVal concurrent As Integer, ByVal paperid As String) As Boolean
        ' The two ? placeholders are positional, so the parameters must be added in userid then
        ' paperid order. A Nothing argument is stored as "".
        sql = "INSERT INTO ibsguser   (userid,concurrent,paperid) values (?," & concurrent & ",?)"

        Try

            DBcmd.Connection = dbcon
            DBcmd.CommandText = sql
            DBcmd.Parameters.Clear()
            DBcmd.Parameters.AddWithValue("@userid", If(login, ""))
            DBcmd.Parameters.AddWithValue("@paperid", If(paperid, ""))

            i = DBcmd.ExecuteNonQuery()

            ' Success means at least one row was written; a database error is shown and also
            ' returns False.
            If i > 0 Then
                Return True
            Else
                Return False
            End If

        Catch ex As Exception

            MsgBox("มีปัญหาในการจัดเก็บข้อมูล Module Save_user_inaccess Frm:Coupon " & vbCrLf & ex.Message)
            Return False

        Finally
            ' Clearing here leaves the shared DBcmd empty for its next user, whether the insert
            ' succeeded or not.
            DBcmd.Parameters.Clear()
        End Try
    End Function

    ''' <summary>
    ''' Works only while Testconnection is set. It runs three steps in order, each only if the
    ''' previous one succeeded: insert the account, insert its account_info row keyed by the new
    ''' a_id, then record the login locally. It returns True only when all three succeed.
    ''' </summary>
    Function createuser(ByVal pid As Integer, ByVal login As String, ByVal passwd As String, ByVal concurrent As Integer, ByVal ppid As String) As Boolean
        Dim DT As System.Data.DataTable
        If Testconnection Then
            ' Fixed values are stored for the builder ('admin'), the expiry date and the active
            ' state of 1. The build date comes from GetDate with the en-GB culture.
            sql = "insert into account (p_id,a_login,a_passwd,a_concurrent,a_build_by,a_expire_date,a_build_date,a_comment,a_active_state) values (" & pid & ",@login, @passwd, " & concurrent & ",'admin','0000-00-00','" & GetDate("en-GB", Now.ToString) & "','',1)"


            Try
                cmd.Connection = con
                cmd.CommandText = sql
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@login", If(login, ""))
                cmd.Parameters.AddWithValue("@passwd", If(passwd, ""))

                cmd.ExecuteNonQuery()
                done = True
            Catch ex As Exception
                done = False
            Finally
                cmd.Parameters.Clear()
            End Try

            If done Then
                'update info
                sql = "Select Max(a_id) as lastid from account"
                DT = getTable(sql)
                ' The new account's id is taken as the highest a_id right after the insert.
                id = DT.Rows(0).Item("lastid")
                sql = "insert into account_info (a_id) values (" & id & ")"
                Try

                    cmd.Connection = con
                    cmd.CommandText = sql

                    cmd.ExecuteNonQuery()
                    done = True
                Catch ex As Exception
                    done = False
                End Try
                If done Then


                    done = save_user_inaccess(login, concurrent, ppid)


                    If done Then
                        Return True
                    Else

                        Return False
                    End If
                Else
                    Return False
                End If
            Else
                Return False
            End If

        Else
            Return False

        End If


    End Function

    ''' <summary>
    ''' Returns a value from minValue up to maxValue - 1. Raw 32-bit draws at or above limit, the
    ''' largest multiple of range not above 2^32, are redrawn so every result is equally likely. For
    ''' range 10, limit is 4294967290, so draws 4294967290–4294967295 are discarded. A range of zero
    ''' or less returns minValue.
    ''' </summary>
    Private Function SecureNext(ByVal minValue As Integer, ByVal maxValue As Integer) As Integer
        Dim range As Long = CLng(maxValue) - minValue
        If range <= 0 Then Return minValue
        Dim buffer(3) As Byte
        Dim limit As Long = (4294967296L \ range) * range
        Dim value As Long
        Using generator As New System.Security.Cryptography.RNGCryptoServiceProvider()
            Do
                generator.GetBytes(buffer)
                value = BitConverter.ToUInt32(buffer, 0)
            Loop While value >= limit
        End Using
        Return CInt(minValue + (value Mod range))
    End Function

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim itx As Integer


        ' The checks run in this order: trial limit, server connection, room list or ID entry,
        ' selected policy, printer. The first one that fails stops the whole run.
        If license = False Then
            If check_exceed() Then
                MsgBox("จำนวนที่ให้ทดลองใช้งาน..ได้ถึงจุดสูงสุดแล้ว...ท่านจำเป็นที่จะต้องลงทะบียนใช้งานตัวจริง", , "หมายเหตุ")

                Exit Sub
            End If
        End If


        If Testconnection = False Then

            Beep()

            MsgBox("ไม่สามารถสร้างข้อมูลได้ เนื่องจากไม่ได้กำหนดการเชื่อมต่อ หรือการเชื่อมต่อมีปัญหา")
            Exit Sub
        End If

        If CheckBox3.Checked Then
            If ListBox1.Items.Count = 0 Then
                Beep()
                TcTxtID.Focus()
                Exit Sub
            End If
        Else
            If Panel3.Visible = False Then

            Else
                If TcTxtID.Txt.Length = 0 Then

                    Beep()
                    TcTxtID.Focus()
                    Exit Sub
                End If
            End If


        End If


        If Label6.Text.Length = 0 Then Exit Sub

        If iPrinter.Length = 0 Then

            MsgBox("ไม่ได้กำหนดเครื่อง...กรุณากำหนดเครื่องพิมพ์ก่อน")
            Exit Sub
        End If


        ' A blank or zero concurrent count becomes 1.
        If TcTCon.Txt.Length > 0 Then
            itx = CInt(TcTCon.Txt)


            If itx = 0 Then
                itx = 1

            End If
        Else
            itx = 1

        End If
        If CheckBox3.Checked = True Then

            If ListBox1.Items.Count > 0 Then

                ' Makes one coupon per list entry, each with its own login number and password;
                ' the entry becomes the paper id and the printed room.
                For j = 1 To ListBox1.Items.Count

                    l = SecureNext(1, Maxpassword)
                    ' Zero-pads to MaxcharPassword digits; 42 with MaxcharPassword 6 gives
                    ' "000042".
                    loginPassword = l.ToString("D" & MaxcharPassword)

                    ' The number is consumed even if createuser then fails. With Prefix "A" and
                    ' lastnumber 41, the login is "A42".
                    lastnumber = lastnumber + 1
                    i = CInt(Label6.Text)

                    loginName = Prefix & lastnumber
                    done = createuser(i, loginName, loginPassword, itx, ListBox1.Items.Item(j - 1))
                    ' A coupon whose login was not created is not printed.
                    If done Then
                        Update_ibsgsetting()
                        print(loginName, loginPassword, ListBox1.Items.Item(j - 1))
                    End If
                Next
            Else
                Beep()
                Exit Sub

            End If

        Else

            l = SecureNext(1, Maxpassword)
            loginPassword = l.ToString("D" & MaxcharPassword)

            lastnumber = lastnumber + 1
            i = CInt(Label6.Text)

            loginName = Prefix & lastnumber
            ' In single mode, the ID is only taken while the ID panel is shown; otherwise the
            ' paper id is empty.
            paperId = ""
            If Panel3.Visible Then
                paperId = TcTxtID.Txt
            End If
            done = createuser(i, loginName, loginPassword, itx, paperId)
            If done Then
                Update_ibsgsetting()
                print(loginName, loginPassword, paperId)
            End If
        End If

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' When serverConnect is set, only the database is reopened; otherwise the server
        ' connection is opened again.
        If serverConnect Then
            Opendatabase()
        Else
            openServer()
        End If
        serverStatus()

    End Sub
    Sub PrintHeader()


        Dim width As Integer
        Dim fstring As String
        Dim bname As String
        Dim fillerL As String

        textToPrint = ""
        fstring = line1
        width = fstring.Length
        ' A 10-character line gets (30 - 10) / 2 = 10 leading spaces; a line longer than col gets
        ' none.
        bname = New String(" "c, Math.Max(0, (col - width) / 2))
        textToPrint += bname & fstring & Environment.NewLine

        fstring = line2
        width = fstring.Length
        fillerL = New String(" "c, Math.Max(0, (col - width) / 2))
        textToPrint += fillerL & fstring & Environment.NewLine



    End Sub
    ''' <summary>
    ''' Frames the login and password between two 40-star lines. A room longer than 5 characters is
    ''' labelled "ID", a shorter one gets the room label, and the line is cut to col characters.
    ''' </summary>
    Sub ItemsToBePrinted(ByVal username As String, ByVal password As String, ByVal room As String)
        Dim fstring As String

        fstring = New String("*", col + 10)
        textToPrint += fstring & Environment.NewLine

        fstring = " Login ID :       " & username
        textToPrint += fstring & Environment.NewLine

        fstring = " Password :      " & password
        textToPrint += fstring & Environment.NewLine
        fstring = New String("*", col + 10)

        textToPrint += fstring & Environment.NewLine

        If room.Length > 0 Then

            If room.Length > 5 Then
                fstring = "ID:       " & room
            Else
                fstring = "    *** ROOM / ID:       " & room
            End If
            ' "A1234" under the longer label is exactly 30 characters and kept whole. A
            ' 25-character ID under "ID:" makes 35 characters and loses its last 5.
            If fstring.Length > col Then
                fstring = fstring.Substring(0, col)
            End If
            textToPrint += fstring & Environment.NewLine
            textToPrint += Environment.NewLine


        End If

    End Sub
    Sub print(ByVal username As String, ByVal password As String, ByVal room As String)
        ' Without iPrinter, the document's current printer is used.
        If iPrinter.Length > 0 Then PrintDocument1.PrinterSettings.PrinterName = iPrinter

        PrintHeader()
        ItemsToBePrinted(username, password, room)
        ' StandardPrintController prints without the progress dialog. A printing error is only
        ' shown, and the account created before this call stays saved.
        Dim printController As New Drawing.Printing.StandardPrintController
        PrintDocument1.PrintController = printController
        Try
            PrintDocument1.Print()

        Catch ex As Exception
            MsgBox("มีปัญหาในการพิมพ์ออก...ให้ตรวจสอบการตั้งค่าสำหรับเครื่องพิมพ์")
        End Try
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim font As New Drawing.Font(ifont, isize, FontStyle.Bold)

        Dim areaHeight As Integer
        Dim areaWidth As Integer
        Dim areaLeft As Integer
        Dim areaTop As Integer
        Dim layoutArea As Rectangle

        areaHeight = e.MarginBounds.Height
        areaWidth = e.MarginBounds.Width
        areaLeft = e.MarginBounds.Left
        areaTop = e.MarginBounds.Top

        layoutArea = New Drawing.Rectangle(areaLeft, areaTop, areaWidth, areaHeight)

        ' LineLimit makes MeasureString count only whole lines that fit, so no line is split
        ' across pages.
        Dim stringFormat As New Drawing.StringFormat(Drawing.StringFormatFlags.LineLimit)


        Dim charactersOnPage As Integer
        Dim linesPerPage As Integer

        ' Mid is 1-based, so pos + 1 starts at the same character as Substring(pos) on the next
        ' line.
        e.Graphics.MeasureString(Mid(textToPrint, pos + 1), font, New SizeF(areaWidth, areaHeight), stringFormat, charactersOnPage, linesPerPage)

        e.Graphics.DrawString(textToPrint.Substring(pos, charactersOnPage), font, Brushes.Black, layoutArea, stringFormat)
        font.Dispose()

        ' If text remains after advancing, another PrintPage call draws the rest from pos.
        pos += charactersOnPage
        If pos < textToPrint.Length Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
            pos = 0
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If ListBox1.Items.Count > 0 Then

            ' Does nothing when no room is selected.
            If ListBox1.SelectedIndex >= 0 Then
                ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
            End If
        End If

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        ' Turning list mode off clears the collected rooms through Button5 before disabling the
        ' panel.
        If CheckBox3.Checked Then
            Panel2.Enabled = True
            TctxtRoom.Focus()


        Else
            Button5.PerformClick()
            Panel2.Enabled = False

        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ListBox1.Items.Clear()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        End

    End Sub

    Private Sub coupon_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize


    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

    End Sub


    Private Sub coupon_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        firsttimepick()
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged


    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Try

            ' Reconnecting is only attempted while there is no working connection; the connection
            ' string is rebuilt from ServerPort first.
            If Testconnection = False Then

                con.ConnectionString = "AllowBatch=True; server= 127.0.0.1; port= " & ServerPort & ";  user id=root; password=YOUR_DB_PASSWORD; database=ibsg; "
                openServer()
                serverStatus()
            End If
        Catch ex As Exception

        End Try

    End Sub
End Class
