Imports InstantCoupon

' Settings' jobs, each through Login, Setting and PolicyList as the program shows them.
Public Class SettingTests

    <Fact>
    Public Sub AdminLoginOpensSettingsOnlyWithTheRightPassword()
        FreshFile()
        Dim l As New Login
        l.Show()
        l.TxtPassword.Text = "wrong"
        l.BtnOK.PerformClick()
        ' A wrong password gives this message, and Settings is not opened.
        Assert.Contains("รหัสผ่านไม่ถูกต้อง", Messages)
        Dim opened As Form = Nothing
        ' Login opens Setting modally. The handler records that form and closes it, so BtnOK's
        ' click can return.
        OnDialog = Sub(d)
                       opened = d
                       d.Close()
                   End Sub
        ' A new install has no admin password yet.
        l.TxtPassword.Text = ""
        l.BtnOK.PerformClick()
        Assert.IsType(Of Setting)(opened)
    End Sub

    <Fact>
    Public Sub AdminPasswordChangesOnlyWhenTickedAndBothEntriesMatch()
        FreshFile()
        Dim s As New Setting
        s.Show()
        ' With the change box ticked, two entries that differ give this message. The stored
        ' password stays empty, as CheckPassword("") shows.
        s.CheckBox7.Checked = True
        s.TcTextBox5.Txt = "abc"
        s.TcTextBox6.Txt = "abd"
        s.savesetting()
        Assert.Contains("รหัสผ่าน Admin ที่หัวข้อรหัสผ่านไม่ถูกต้อง...กรุณากำหนดใหม่ให้ถูกต้อง", Messages)
        ' A new Login checks against the stored password, so each assertion reads what savesetting
        ' wrote.
        Assert.True(New Login().CheckPassword(""))
        s.TcTextBox6.Txt = "abc"
        s.savesetting()
        Assert.True(New Login().CheckPassword("abc"))
        Assert.False(New Login().CheckPassword(""))
        ' The box is unticked by the save, so the next save keeps the password.
        s.TcTextBox5.Txt = "zzz"
        s.TcTextBox6.Txt = "zzz"
        s.savesetting()
        Assert.True(New Login().CheckPassword("abc"))
        s.Close()
    End Sub

    <Fact>
    Public Sub TestConnectionChecksItsInputsThenOpensTunnelDatabaseAndPolicies()
        FreshFile(False)
        Dim s As New Setting
        s.Show()
        ' FreshFile(False) left rpass unset, so the first click stops at the root-password check.
        s.Button2.PerformClick()
        Assert.Contains("กรุณาระบุ Root Password ที่หัวข้อรหัสผ่านก่อน...อย่าลิมทำการกดปุ่มบันทึกด้วย", Messages)
        s.TcTextBox7.Txt = SshPassword
        s.Button2.PerformClick()
        ' With the password given, the next check is on IP and port, which the dump leaves empty.
        Assert.Contains("กรุณากำหนด IP และ Port ที่ถูกต้องตามรูปแบบ", Messages)
        s.TxtIp.Txt = "127.0.0.1"
        s.Txtport.Txt = "3307"
        s.Button2.PerformClick()
        Assert.Contains("สามารถเชื่อต่อได้ OK", Messages)
        ' A successful test sets the Testconnection global and fills the default PolicyList with
        ' at least two policies from the server.
        Assert.True(Testconnection)
        Assert.True(Global.InstantCoupon.My.MyProject.Forms.PolicyList.ListBox1.Items.Count >= 2)
        ' After a save, testing the same server and port again gives the already-connected
        ' message.
        s.Button1.PerformClick()
        s.Button2.PerformClick()
        Assert.Contains("กำลังเชื่อมต่อ Server & port นี้อยู่แล้ว", Messages)
        s.Close()
    End Sub

    <Fact>
    Public Sub PoliciesAssignedToKeysAreSavedAndShownOnTheMainWindow()
        FreshFile()
        ' The server is opened first, because getpolicy fills its list from the server.
        openServer()
        Dim s As New Setting
        s.Show()
        OnDialog = Sub(d)
                       ' Index 1 of the list is the policy named "1 Day" with id 2, which is what
                       ' slot F1 then shows.
                       DirectCast(d, PolicyList).ListBox1.SelectedIndex = 1
                       DirectCast(d, PolicyList).BtnOK.PerformClick()
                   End Sub
        s.getpolicy(1)
        Assert.Equal("1 Day", s.F1.Text)
        Assert.Equal("2", s.id1.Text)
        ' Closing the list without a choice leaves the slot.
        OnDialog = Sub(d) d.Close()
        s.getpolicy(1)
        Assert.Equal("1 Day", s.F1.Text)
        ' deletePolicy(2) empties slot F2, which FreshFile had set to "1 Day".
        s.deletePolicy(2)
        Assert.Equal("", s.F2.Text)
        s.Button1.PerformClick()
        s.Close()
        Dim f = ShowMain()
        ' F1 shows slot 1's name in Label2 and its id in Label6. With slot 2 empty, F2 does not
        ' switch to it, and Label5 still reads F1.
        Key(f, Keys.F1)
        Assert.Equal("1 Day", f.Label2.Text)
        Assert.Equal("2", f.Label6.Text)
        Key(f, Keys.F2)
        Assert.Equal("F1", f.Label5.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub SavedSettingsReadBackWithPrinterFontSizeAndPaper()
        FreshFile()
        Dim s As New Setting
        s.Show()
        ' TcTextBox2 holds the password length, TcTextBox3 the prefix, and TcTextBox1 and
        ' TcTextBox4 the place name and message. TcTextBox7 holds the root password.
        s.TcTextBox2.Txt = "8"
        s.TcTextBox3.Txt = "W"
        s.TcTextBox1.Txt = "Place"
        s.TcTextBox4.Txt = "Message"
        s.TcTextBox7.Txt = "secret"
        s.CboPrinter.Text = "CouponPDF"
        s.cboFont.SelectedIndex = 0
        s.RadioButton2.Checked = True
        s.Button1.PerformClick()
        Assert.Contains("ได้ทำการจัดเก็บแล้ว", Messages)
        s.Close()
        ' The save updates the program's globals at once. RadioButton2 maps to printertype 2.
        Assert.Equal(8, MaxcharPassword)
        Assert.Equal("W", Prefix)
        Assert.Equal(2, printertype)
        Dim r As New Setting
        r.Show()
        Assert.Equal("8", r.TcTextBox2.Txt)
        Assert.Equal("W", r.TcTextBox3.Txt)
        Assert.Equal("Place", r.TcTextBox1.Txt)
        Assert.Equal("Message", r.TcTextBox4.Txt)
        Assert.Equal("secret", r.TcTextBox7.Txt)
        Assert.Equal("CouponPDF", r.CboPrinter.Text)
        Assert.Equal(s.cboFont.Text, r.cboFont.Text)
        ' The size was never set, yet it reads back as 14.
        Assert.Equal("14", r.cbosize.Text)
        Assert.True(r.RadioButton2.Checked)
        r.Close()
    End Sub

    <Fact>
    Public Sub TestPrintGivesASlipOnTheChosenPrinter()
        FreshFile()
        Dim s As New Setting
        s.Show()
        s.CboPrinter.Text = "CouponPDF"
        s.TabControl1.SelectedTab = s.TabPage3
        ' A place name longer than the slip's column still prints.
        line1 = "The Grand Riverside Boutique Hotel Bangkok"
        ' Slips waits for a single PDF newer than one second ago. The test slip carries the fixed
        ' texts 3201-test and 1234-test.
        Dim since = Now.AddSeconds(-1)
        s.Button17.PerformClick()
        Dim slip = Slips(since, 1).Single
        Assert.Contains("Boutique Hotel", slip)
        Assert.Contains("3201-test", slip)
        Assert.Contains("1234-test", slip)
        s.Close()
    End Sub

    <Fact>
    Public Sub UpdateButtonStartsUpdateEngineForARestore()
        FreshFile()
        Dim s As New Setting
        s.Show()
        ' Any UpdateEngine left over is killed first, so the scan below can only find the one this
        ' click starts.
        Shell("pkill -f UpdateEngine.exe")
        s.Button16.PerformClick()
        ' Three seconds give the process time to appear under /proc.
        Threading.Thread.Sleep(3000)
        Dim found As New List(Of String)
        ' Each numeric folder under /proc is a process. Its cmdline has NUL-separated arguments,
        ' which are joined with spaces here. A process that ends during the scan throws and is
        ' skipped.
        For Each p In IO.Directory.GetDirectories("/proc").Where(Function(d) IO.Path.GetFileName(d).All(AddressOf Char.IsDigit))
            Try
                found.Add(IO.File.ReadAllText(p & "/cmdline").Replace(ChrW(0), " "))
            Catch ex As Exception
            End Try
        Next
        Shell("pkill -f UpdateEngine.exe")
        ' Restore is the mode that the a1 argument selects, and c carries the program's version
        ' from getrealversion.
        Assert.Contains(found, Function(c) c.Contains("UpdateEngine.exe") And c.Contains(" a1") And c.Contains(" c" & getrealversion()))
        s.Close()
    End Sub
End Class
