' A settings form for the coupon program that loads one row (id 1) of the ibsgsetting table into
' its controls and writes them back. On load it fills the printer and font lists, then ReadSetting
' populates every field. Button1 runs savesetting and then Module1.ModReadSetting. Button2 builds
' an SSH tunnel to the database server. The print path runs print, then PrintHeader, then
' ItemsToBePrinted, then the PrintPage handler; these share textToPrint and counter, plus the
' module-level iPrinter, ifont and isize that the combo boxes update as they change.
Imports Renci.SshNet
Imports System.Data.Sql
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing

Public Class Setting
    Dim item As Pelvivel
    ''' <summary>
    ''' Shared by ReadSetting and savesetting; each overwrites it with its own statement before use.
    ''' </summary>
    Dim sql As String
    ''' <summary>
    ''' Holds the affected-row count from the last savesetting update.
    ''' </summary>
    Dim i As Integer
    Dim da As New MySqlDataAdapter

    Private Sub PrinterList()
        Dim strItem As String = ""
        ' Clearing first means a repeat call rebuilds the list rather than appending duplicates.
        CboPrinter.Items.Clear()

        For Each strItem In PrinterSettings.InstalledPrinters
            CboPrinter.Items.Add(strItem) 'List installed printers
        Next
    End Sub

    ''' <summary>
    ''' Adds the name of each installed font family to cboFont, so a stored ifont value can be
    ''' picked from the list.
    ''' </summary>
    Private Sub FontsList()
        Dim AvalibleFonts As System.Drawing.Text.InstalledFontCollection = New System.Drawing.Text.InstalledFontCollection
        For Each f As FontFamily In AvalibleFonts.Families
            cboFont.Items.Add(f.Name)

        Next
    End Sub

    ''' <summary>
    ''' The checks run in a fixed order: root password, then an already-open tunnel to the same IP
    ''' and port (nothing is done), then empty IP or port. Only after all pass is an existing
    ''' session torn down and replaced.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If TcTextBox7.Txt.Length = 0 Then
            MsgBox("กรุณาระบุ Root Password ที่หัวข้อรหัสผ่านก่อน...อย่าลิมทำการกดปุ่มบันทึกด้วย", , "หมายเหตุ")
            Exit Sub


        End If
        If Testconnection = True And ServerIp = TxtIp.Txt And ServerPort = Txtport.Txt Then
            MsgBox("กำลังเชื่อมต่อ Server & port นี้อยู่แล้ว", , "หมายเหตุ")
            Exit Sub
        End If
        If TxtIp.Txt.Length <= 0 Or Txtport.Txt.Length = 0 Then
            MsgBox("กรุณากำหนด IP และ Port ที่ถูกต้องตามรูปแบบ", , "หมายเหตุ")
            Beep()
            Exit Sub
        End If

        If Testconnection = True Then
            'ถ้าเชื่อมต่อแล้วให้ disconect ก่อนแล้วค่อยมาทำใหม่
            sshclient.Disconnect()
            Testconnection = False
        End If
        ' Logs in as root with the password from TcTextBox7, which ReadSetting fills from the
        ' decrypted rpass column.
        cnninfo = New Renci.SshNet.PasswordConnectionInfo(TxtIp.Txt, "root", TcTextBox7.Txt)
        sshclient = New SshClient(cnninfo)
        Dim port As ForwardedPortLocal
        'โอนคำสั่งเชื่อม Port
        Try
            port = New ForwardedPortLocal("127.0.0.1", CUInt(Txtport.Txt), "127.0.0.1", 3306)
            sshclient.Connect()
            sshclient.AddForwardedPort(port)
            port.Start()


        Catch ex As Exception
            Testconnection = False
            ' Connect may have succeeded before the port failed, so the session is closed here.
            sshclient.Disconnect()
            MsgBox("ไม่สามารถติดต่อ Server ได้ที่ IP หากมั่นใจว่าใช้ IP ดังกล่าวให้รอ 5 นาทีแล้วลองใหม่ " + TxtIp.Txt, , "หมายเหตุ.")
            Exit Sub

        End Try


        Try
            ' Testconnection becomes True only after the database connection is open. If con.Open
            ' throws, the SSH session is dropped and the flag keeps its earlier value.
            If sshclient.IsConnected = True Then
                If con.State = ConnectionState.Closed Then
                    con.Open()
                End If
                Testconnection = True
                ' Reloads the policy list through the new connection before reporting success.
                PolicyList.load_policy()
                MsgBox("สามารถเชื่อต่อได้ OK")
                Exit Sub
            End If
        Catch ex As Exception
            sshclient.Disconnect()
            MsgBox("ไม่สามารถเชื่อมต่อฐานข้อมูลได้ " + vbCrLf + ex.Message + TxtIp.Txt, , "หมายเหตุ.")
            Exit Sub


        End Try
    End Sub

    ''' <summary>
    ''' Shows PolicyList modally at a fixed screen position, then copies the chosen name and id from
    ''' the globals policyreturn and PolicyReturnid into slot frm (1–6). An empty policyreturn, or a
    ''' frm outside 1–6, leaves the form unchanged.
    ''' </summary>
    Sub getpolicy(ByVal frm As Integer)
        PolicyList.Left = 600
        PolicyList.Top = 150
        PolicyList.ShowDialog()
        If policyreturn > "" Then
            Select Case frm
                Case 1
                    F1.Text = policyreturn
                    id1.Text = PolicyReturnid
                Case 2
                    F2.Text = policyreturn
                    id2.Text = PolicyReturnid
                Case 3
                    F3.Text = policyreturn
                    id3.Text = PolicyReturnid
                Case 4
                    F4.Text = policyreturn
                    id4.Text = PolicyReturnid
                Case 5
                    F5.Text = policyreturn
                    id5.Text = PolicyReturnid
                Case 6
                    F6.Text = policyreturn
                    id6.Text = PolicyReturnid
            End Select

        End If

    End Sub
    ''' <summary>
    ''' Empties the name and id of slot frm and unchecks its reg box, so the next save stores the
    ''' slot as blank and unregistered.
    ''' </summary>
    Sub deletePolicy(ByVal frm As Integer)
        Select Case frm
            Case 1
                F1.Text = ""
                id1.Text = ""
                CheckBox1.Checked = False
            Case 2
                F2.Text = ""
                id2.Text = ""
                CheckBox2.Checked = False
            Case 3
                F3.Text = ""
                id3.Text = ""
                CheckBox3.Checked = False
            Case 4
                F4.Text = ""
                id4.Text = ""
                CheckBox4.Checked = False
            Case 5
                F5.Text = ""
                id5.Text = ""
                CheckBox5.Checked = False
            Case 6
                F6.Text = ""
                id6.Text = ""
                CheckBox6.Checked = False

        End Select

    End Sub
    ''' <summary>
    ''' Buttons 3 to 8 pick policies for slots 1 to 6 in order.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        getpolicy(1)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        getpolicy(2)
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        getpolicy(3)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        getpolicy(4)
    End Sub


    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        getpolicy(5)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        getpolicy(6)
    End Sub

    ''' <summary>
    ''' The clear buttons run in reverse: Button14 clears slot 1 and Button9 clears slot 6.
    ''' </summary>
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        deletePolicy(1)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        deletePolicy(2)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        deletePolicy(3)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        deletePolicy(4)
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        deletePolicy(5)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        deletePolicy(6)
    End Sub

    ''' <summary>
    ''' Uses the shared DBcmd on dbcon, not the tunnelled con. Each row returned overwrites the
    ''' controls, so the last row read wins.
    ''' </summary>
    Sub ReadSetting()
        sql = "Select * from ibsgsetting where id =1"

        Try
            DBcmd.Connection = dbcon
            DBcmd.CommandText = sql
            dr = DBcmd.ExecuteReader
            Do While dr.Read
                ' Read record
                F1.Text = dr("f1_name").ToString
                F2.Text = dr("f2_name").ToString
                F3.Text = dr("f3_name").ToString
                F4.Text = dr("f4_name").ToString
                F5.Text = dr("f5_name").ToString
                F6.Text = dr("f6_name").ToString

                TxtIp.Txt = dr("ip").ToString
                Txtport.Txt = dr("port").ToString

                ' A NULL in these columns throws. That ends the read here, shows the error, and
                ' leaves the later fields unread; the reader is closed in the Catch.
                CheckBox1.Checked = dr("f1_reg")
                CheckBox2.Checked = dr("f2_reg")
                CheckBox3.Checked = dr("f3_reg")
                CheckBox4.Checked = dr("f4_reg")
                CheckBox5.Checked = dr("f5_reg")
                CheckBox6.Checked = dr("f6_reg")
                id1.Text = dr("f1_id").ToString
                id2.Text = dr("f2_id").ToString
                id3.Text = dr("f3_id").ToString
                id4.Text = dr("f4_id").ToString
                id5.Text = dr("f5_id").ToString
                id6.Text = dr("f6_id").ToString
                TcTextBox2.Txt = dr("cplen").ToString
                TcTextBox3.Txt = dr("cpprefix").ToString
                CboPrinter.Text = dr("iprinter").ToString
                cboFont.Text = dr("ifont").ToString
                cbosize.Text = dr("isize").ToString
                TcTextBox1.Txt = dr("placename").ToString
                TcTextBox4.Txt = dr("internetmessage").ToString
                ' rpass is stored with passwordEncrypt and salt in savesetting, so it is reversed
                ' here with the same salt.
                TcTextBox7.Txt = passwordDecrypt(dr("rpass").ToString, salt).ToString
                ' Checking a radio button fires its CheckedChanged handler, which sets
                ' printertype. For types 2 and 3 it also selects size 14 or 16, replacing the
                ' isize loaded into cbosize above. A value outside 1–3 checks nothing.
                Select Case dr("ipapersize")
                    Case 1
                        RadioButton1.Checked = True
                    Case 2
                        RadioButton2.Checked = True
                    Case 3
                        RadioButton3.Checked = True

                End Select
            Loop
            dr.Close()
        Catch ex As Exception
            If dr IsNot Nothing Then dr.Close()
            MsgBox("มีปัญหาในการอ่านข้อมูล Module ReadSetting " & ControlChars.CrLf & ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' If a new admin password is requested through CheckBox7, both password boxes must match
    ''' before anything is written.
    ''' </summary>
    Sub savesetting()
        'บริเวรพาส
        If CheckBox7.Checked = True And TcTextBox5.Txt <> TcTextBox6.Txt Then
            MsgBox("รหัสผ่าน Admin ที่หัวข้อรหัสผ่านไม่ถูกต้อง...กรุณากำหนดใหม่ให้ถูกต้อง", , "หมายเหต")
            Exit Sub
        End If

        Dim changeAdminPass As Boolean = False
        Dim adminPass As String = ""

        ' The SET list ends with a comma so the optional adpass clause can be inserted next. The
        ' cPPrefix clause then closes the list without a trailing comma.
        sql = "Update ibsgsetting  set f1_name=@f1_name,f2_name=@f2_name,f3_name=@f3_name,f4_name=@f4_name" & _
            ",f5_name=@f5_name,f6_name=@f6_name" & _
            ",ip=@ip,port=@port,testconnection = @testconnection,f1_reg = @f1_reg" & _
            ",f2_reg = @f2_reg,f3_reg = @f3_reg,f4_reg = @f4_reg,f5_reg = @f5_reg" & _
            ",f6_reg = @f6_reg" & _
            ",cPlen = @cPlen,f1_id = @f1_id,f2_id = @f2_id,f3_id = @f3_id,f4_id = @f4_id" & _
            ",f5_id = @f5_id,f6_id = @f6_id,iprinter = @iprinter,ifont = @ifont,isize = @isize" & _
            ",ipapersize = @ipapersize,placename = @placename,rpass = @rpass" & _
            ",internetmessage = @internetmessage,"
        If CheckBox7.Checked = True Then
            sql = sql & "adpass = @adpass,"
            changeAdminPass = True
            ' The admin password goes through Encrypt without salt, unlike rpass below. Unchecking
            ' CheckBox7 here also disables Panel1 through its handler, before the update has run.
            adminPass = Encrypt(TcTextBox5.Txt)
            CheckBox7.Checked = False
        End If


        sql = sql & "cPPrefix = @cPPrefix where id = 1 "

        Try

            DBcmd.Connection = dbcon

            DBcmd.CommandText = sql
            ' DBcmd is shared, so earlier parameters are cleared first. The Finally block clears
            ' them again after the call.
            DBcmd.Parameters.Clear()
            DBcmd.Parameters.AddWithValue("@f1_name", F1.Text)
            DBcmd.Parameters.AddWithValue("@f2_name", F2.Text)
            DBcmd.Parameters.AddWithValue("@f3_name", F3.Text)
            DBcmd.Parameters.AddWithValue("@f4_name", F4.Text)
            DBcmd.Parameters.AddWithValue("@f5_name", F5.Text)
            DBcmd.Parameters.AddWithValue("@f6_name", F6.Text)
            DBcmd.Parameters.AddWithValue("@ip", TxtIp.Txt)
            DBcmd.Parameters.AddWithValue("@port", Txtport.Txt)
            DBcmd.Parameters.AddWithValue("@testconnection", Testconnection)
            DBcmd.Parameters.AddWithValue("@f1_reg", CheckBox1.Checked)
            DBcmd.Parameters.AddWithValue("@f2_reg", CheckBox2.Checked)
            DBcmd.Parameters.AddWithValue("@f3_reg", CheckBox3.Checked)
            DBcmd.Parameters.AddWithValue("@f4_reg", CheckBox4.Checked)
            DBcmd.Parameters.AddWithValue("@f5_reg", CheckBox5.Checked)
            DBcmd.Parameters.AddWithValue("@f6_reg", CheckBox6.Checked)
            DBcmd.Parameters.AddWithValue("@cPlen", TcTextBox2.Txt)
            DBcmd.Parameters.AddWithValue("@f1_id", id1.Text)
            DBcmd.Parameters.AddWithValue("@f2_id", id2.Text)
            DBcmd.Parameters.AddWithValue("@f3_id", id3.Text)
            DBcmd.Parameters.AddWithValue("@f4_id", id4.Text)
            DBcmd.Parameters.AddWithValue("@f5_id", id5.Text)
            DBcmd.Parameters.AddWithValue("@f6_id", id6.Text)
            DBcmd.Parameters.AddWithValue("@iprinter", CboPrinter.Text)
            DBcmd.Parameters.AddWithValue("@ifont", cboFont.Text)
            DBcmd.Parameters.AddWithValue("@isize", cbosize.Text)
            ' printertype is the 1–3 value set by the paper-size radio buttons.
            DBcmd.Parameters.AddWithValue("@ipapersize", CStr(printertype))
            DBcmd.Parameters.AddWithValue("@placename", TcTextBox1.Txt)
            DBcmd.Parameters.AddWithValue("@rpass", passwordEncrypt(TcTextBox7.Txt, salt))
            DBcmd.Parameters.AddWithValue("@internetmessage", TcTextBox4.Txt)
            If changeAdminPass Then
                DBcmd.Parameters.AddWithValue("@adpass", adminPass)
            End If
            DBcmd.Parameters.AddWithValue("@cPPrefix", TcTextBox3.Txt)
            i = DBcmd.ExecuteNonQuery
            ' Zero affected rows, for example with no row id 1, shows no message at all.
            If i > 0 Then
                MsgBox("ได้ทำการจัดเก็บแล้ว")
            End If
        Catch ex As Exception
            MsgBox("มีปัญหาในการจัดเก็บข้อมูล Module SaveSetting " & ControlChars.CrLf & ex.Message)

        Finally
            If DBcmd IsNot Nothing Then
                DBcmd.Parameters.Clear()
            End If
        End Try


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' ModReadSetting runs even when savesetting stopped early on a password mismatch or an
        ' error.
        Call savesetting()
        Call Module1.ModReadSetting()
    End Sub

    ''' <summary>
    ''' Escape closes the form. For Enter, only the second password box is checked against the
    ''' first, and the key press is suppressed whatever control is active.
    ''' </summary>
    Private Sub Setting_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            Case Keys.Escape
                Me.Close()
            Case Keys.Enter
                Dim controlName As String = Me.ActiveControl.Name
                Select Case controlName
                    Case "TcTextBox6"
                        If TcTextBox6.Txt <> TcTextBox5.Txt Then
                            MsgBox("รหัสผ่านไม่ตรงกัน....กรุณาตรวจสอบใหม่", , "หมายเหตุ")
                        End If


                End Select
                e.SuppressKeyPress = True ' Marks the event as handled.

        End Select

    End Sub

    ''' <summary>
    ''' Printers and fonts are listed before ReadSetting so the stored printer and font names can
    ''' match list entries.
    ''' </summary>
    Private Sub Setting_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Errors while listing printers and fonts are ignored here. ReadSetting runs after them in
        ' any case and reports its own.
        Try
            PrinterList()
            FontsList()
        Catch ex As Exception

        End Try
        ReadSetting()
    End Sub

    Private Sub Txtport_Load(sender As Object, e As EventArgs) Handles Txtport.Load

    End Sub

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    ''' <summary>
    ''' printertype is what savesetting stores as ipapersize. The paper-type-1 button leaves the
    ''' font size alone.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If sender.Checked = True Then
            printertype = 1
        End If

    End Sub

    ''' <summary>
    ''' Setting SelectedItem raises cbosize's SelectedIndexChanged, which copies the new size into
    ''' isize.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If sender.Checked = True Then
            printertype = 2
            cbosize.SelectedItem = "14"

        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton3.CheckedChanged
        If sender.Checked = True Then
            printertype = 3
            cbosize.SelectedItem = "16"

        End If
    End Sub

    ''' <summary>
    ''' The receipt text built by PrintHeader and ItemsToBePrinted and consumed page by page in
    ''' PrintPage. col is the width in characters used for centring.
    ''' </summary>
    Dim textToPrint As String
    Dim col As Integer = 30

    Sub PrintHeader()
        ' Resets the buffer, so the header must be built before ItemsToBePrinted appends to it.
        textToPrint = ""
        'Center align the company name
        Dim line1 As String = Module1.line1
        Dim n As Integer = line1.Length
        ' VB "/" gives a Double and StrDup rounds it to even. With col 30, an 11-character line
        ' gives 9.5 and so 10 spaces, and a 13-character line gives 8.5 and so 8 spaces. A line
        ' longer than 30 gets none.
        Dim space As String = StrDup(Math.Max(0, CInt((col - n) / 2)), " ")
        textToPrint &= (space & line1 & ControlChars.NewLine)

        Dim line2 As String = Module1.line2
        n = line2.Length

        space = StrDup(Math.Max(0, CInt((col - n) / 2)), " ")    'CENTER ALIGNED
        textToPrint &= (space & line2 & ControlChars.NewLine)

    End Sub
    ''' <summary>
    ''' Appends a boxed login block bordered by col + 10 = 40 asterisks. The room line and a blank
    ''' line follow only when room is non-empty.
    ''' </summary>
    Sub ItemsToBePrinted(username As String, password As String, room As String)


        Dim line1 As String = StrDup(col + 10, "*")
        textToPrint &= (line1 & ControlChars.NewLine)

        line1 = " Login ID :       " & username
        textToPrint &= (line1 & ControlChars.NewLine)
        line1 = " Password :      " & password
        textToPrint &= (line1 & ControlChars.NewLine)
        line1 = StrDup(col + 10, "*")
        textToPrint &= (line1 & ControlChars.NewLine)

        If room.Length > 0 Then
            line1 = "    *** ROOM / ID:       " & room
            textToPrint &= (line1 & ControlChars.NewLine)
            textToPrint &= (ControlChars.NewLine)
        End If

    End Sub
    Sub print(username As String, password As String, room As String)
        ' With no iPrinter chosen, PrintDocument1 keeps whatever printer it already targets.
        If iPrinter.Length > 0 Then
            PrintDocument1.PrinterSettings.PrinterName = iPrinter
        End If


        PrintHeader()
        ItemsToBePrinted(username, password, room)
        ' StandardPrintController prints without the progress dialog that the default controller
        ' shows.
        Dim ppvc As New StandardPrintController
        PrintDocument1.PrintController = ppvc

        Try
            PrintDocument1.Print()
        Catch ex As Exception
            MsgBox("มีปัญหาในการพิมพ์ออก...ให้ตรวจสอบการตั้งค่าสำหรับเครื่องพิมพ์")
        End Try

    End Sub

    ''' <summary>
    ''' Draws as much of textToPrint, from counter onward, as fits in the margin area in bold ifont
    ''' at isize. LineLimit makes MeasureString count only whole lines. With 150 characters and 100
    ''' fitting, page one sets counter to 100 and asks for another page; page two draws 50, reaches
    ''' 150, ends the job and resets counter to 0.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage

        Dim font As New Font(ifont, isize, FontStyle.Bold)
        With PrintDocument1.DefaultPageSettings
            Dim area_width As Integer = 0
            Dim area_height As Integer = 0

            Dim Start_Position_X As Integer = 0
            Dim Start_Position_Y As Integer = 0

            'physical printer margins
            Start_Position_X = e.MarginBounds.Left
            Start_Position_Y = e.MarginBounds.Top

            area_width = e.MarginBounds.Width
            area_height = e.MarginBounds.Height

            Dim Printing_Area As New Rectangle(Start_Position_X, Start_Position_Y, area_width, area_height)
            Dim sf As New StringFormat(StringFormatFlags.LineLimit)
            Dim charFitted As Integer
            Dim linesFilled As Integer

            ' Mid is 1-based, so counter + 1 starts at the same character as Substring(counter)
            ' below.
            e.Graphics.MeasureString(Mid(textToPrint, counter + 1), font, New SizeF(area_width, area_height), sf, charFitted, linesFilled)

            e.Graphics.DrawString(textToPrint.Substring(counter, charFitted), font, Brushes.Black, Printing_Area, sf)
            font.Dispose()

            'increment our index marker
            counter += charFitted


            If counter < textToPrint.Length Then
                'if we have more chars in our string, then we need to print another page
                e.HasMorePages = True
            Else
                e.HasMorePages = False
                counter = 0

            End If

        End With


    End Sub
    ''' <summary>
    ''' Index of the next unprinted character in textToPrint; it is zero between print jobs.
    ''' </summary>
    Dim counter As Integer
    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click
        Me.Close()
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        ' Panel1 is enabled only while CheckBox7 is checked.
        Panel1.Enabled = sender.checked
    End Sub

    ''' <summary>
    ''' Sets the global license flag and shows the version in the coupon label. Deactivation clears
    ''' the flag and adds a trial marker to the label.
    ''' </summary>
    Private Sub TcRegister2_Activated() Handles TcRegister2.Activated
        license = True
        coupon.Text = getVersion()

    End Sub

    Private Sub TcRegister2_DeActivated() Handles TcRegister2.DeActivated
        license = False
        MsgBox("โปรแกรมปรับสถานะเป็นชุดทดลอง", , "หมายเหตุ")

        coupon.Text = getVersion() + " [ชุดทดลอง] "

    End Sub

    Private Sub Button16_Click(sender As Object, e As EventArgs) Handles Button16.Click
        Dim proc = Process.GetCurrentProcess()
        Dim fWrite As String
        ' Builds space-separated arguments for UpdateEngine.exe in the application folder: p plus
        ' this process id, lth-TH, c plus getrealversion, s plus serverUrl, and a1. With process
        ' id 4120 this begins with "p4120 lth-TH".
        fWrite = "p" + proc.Id.ToString + " " + "lth-TH" + " " + "c" & getrealversion() & " " & "s" & serverUrl & " a1"
        Process.Start(Application.StartupPath + "\" + "UpdateEngine.exe", fWrite)


    End Sub

    Private Sub Button17_Click(sender As Object, e As EventArgs) Handles Button17.Click
        ' Prints fixed sample values through the full print path, using the current printer, font
        ' and size selections even if they are not yet saved.
        print("3201-test", "1234-test", "302")

    End Sub

    Private Sub CboPrinter_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboPrinter.SelectedIndexChanged
        ' The combo handlers write the module-level print settings right away, so a test print
        ' reflects a choice before it is saved.
        iPrinter = CboPrinter.Text

    End Sub

    Private Sub cboFont_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cboFont.SelectedIndexChanged
        ifont = sender.Text
    End Sub

    Private Sub cbosize_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbosize.SelectedIndexChanged
        isize = sender.Text
    End Sub

    Private Sub TcRegister2_Load(sender As Object, e As EventArgs) Handles TcRegister2.Load

    End Sub
End Class
