Imports InstantCoupon

' The main window's jobs, each through coupon as the program shows it.
Public Class CouponTests

    ''' <summary>
    ''' With the server up at start, the title carries the trial mark, CheckBox2 shows the link as
    ''' made and the retry button Button6 is disabled.
    ''' </summary>
    <Fact>
    Public Sub StartConnectsToTheServerAndMarksTheTrial()
        FreshFile()
        Dim f = ShowMain()
        Assert.Contains("[ชุดทดลอง]", f.Text)
        Assert.True(f.CheckBox2.Checked)
        Assert.False(f.Button6.Enabled)
        f.Close()
    End Sub

    <Fact>
    Public Sub ServerDownLeavesStatusUntickedAndRetryConnects()
        FreshFile()
        ' Killing this SSH server makes openServer fail at start. After start.sh brings it back,
        ' clicking Button6 reconnects and the two controls swap state.
        Shell("pkill -f 'sshd -f /tmp/coupon-sshd'")
        Dim f = ShowMain()
        Assert.False(f.CheckBox2.Checked)
        Assert.True(f.Button6.Enabled)
        Shell("bash '" & Root & "/hosts/start.sh'")
        f.Button6.PerformClick()
        Assert.True(f.CheckBox2.Checked)
        Assert.False(f.Button6.Enabled)
        f.Close()
    End Sub

    ''' <summary>
    ''' F1 picks slot 0 and F2 picks slot 1. Panel3 shows for the F2 slot, the one the next test
    ''' treats as needing an ID, and hides for F1.
    ''' </summary>
    <Fact>
    Public Sub FunctionKeysPickASlotAndAnEmptySlotKeepsTheLast()
        FreshFile()
        Dim f = ShowMain()
        Key(f, Keys.F2)
        Assert.Equal("1 Day", f.Label2.Text)
        Assert.Equal("F2", f.Label5.Text)
        Assert.True(f.Panel3.Visible)
        ' An empty slot, and one that no setting was read into, only beep.
        Key(f, Keys.F3)
        ' F4 is slot 3, so clearing its policy id makes it a slot with nothing read. Both F3 and
        ' F4 leave the label at 1 Day.
        policyName(3, 3) = Nothing
        Key(f, Keys.F4)
        Assert.Equal("1 Day", f.Label2.Text)
        Key(f, Keys.F1)
        Assert.Equal("1 Hour", f.Label2.Text)
        Assert.False(f.Panel3.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub PrintCreatesTheLoginSavesItAndPrintsTheSlip()
        FreshFile()
        ClearAccounts()
        Dim f = ShowMain()
        Key(f, Keys.F1)
        ' Taken a second early so that a slip stamped within the same second as the key press
        ' still counts.
        Dim since = Now.AddSeconds(-1)
        Key(f, Keys.F9)
        Dim rows = Accounts("T")
        Assert.Equal(1, rows.Rows.Count)
        ' With prefix T and lastnumber 0, the first login is T1 and the local counter is saved as
        ' 1.
        Assert.Equal("T1", rows.Rows(0)("a_login"))
        Assert.Matches("^[0-9]{6}$", CStr(rows.Rows(0)("a_passwd")))
        Assert.Equal(1, CInt(rows.Rows(0)("p_id")))
        Assert.False(IsDBNull(rows.Rows(0)("info")))
        Assert.Equal("T1", LocalScalar("select userid from ibsguser"))
        Assert.Equal(1, CInt(LocalScalar("select lastnumber from ibsgsetting")))
        Dim slip = Slips(since, 1).Single
        Assert.Contains("Test Hotel", slip)
        Assert.Contains("Free WiFi", slip)
        Assert.Contains("Login ID : T1", Text.RegularExpressions.Regex.Replace(slip, "\s+", " "))
        Assert.Contains(CStr(rows.Rows(0)("a_passwd")), slip)
        ' A login and a place name longer than the slip's column still print.
        SetSetting("cpprefix", "ABCD")
        SetSetting("lastnumber", 123456789)
        SetSetting("placename", "The Grand Riverside Boutique Hotel Bangkok")
        ' Settings live in module fields, so the changed row takes effect only after
        ' ModReadSetting. Prefix ABCD and lastnumber 123456789 give login ABCD123456790, the next
        ' number after the prefix.
        ModReadSetting()
        since = Now
        Key(f, Keys.F9)
        slip = Text.RegularExpressions.Regex.Replace(Slips(since, 1).Single, "\s+", " ")
        Assert.Contains("ABCD123456790", slip)
        Assert.Contains("Boutique Hotel", slip)
        f.Close()
    End Sub

    <Fact>
    Public Sub PrintStopsAtEachCheckInItsOrder()
        FreshFile()
        ClearAccounts()
        Dim f = ShowMain()
        Key(f, Keys.F2)
        ' ID required and empty: a beep, nothing made.
        Key(f, Keys.F9)
        Assert.Equal(0, Accounts("T").Rows.Count)
        ' The tunnel lost after the start: no login, so nothing is saved or printed.
        f.TcTxtID.Txt = "A123456"
        Dim printed As Boolean
        AddHandler f.PrintDocument1.BeginPrint, Sub() printed = True
        ' Testconnection stays True while the tunnel is gone, so the failure comes at the server
        ' step. lastnumber still 0 shows that the counter did not advance.
        sshclient.Disconnect()
        Key(f, Keys.F9)
        Assert.False(printed)
        Assert.Equal(0, CInt(LocalScalar("select lastnumber from ibsgsetting")))
        ' No printer.
        iPrinter = ""
        Key(f, Keys.F9)
        Assert.Contains("ไม่ได้กำหนดเครื่อง...กรุณากำหนดเครื่องพิมพ์ก่อน", Messages)
        ' No connection.
        Testconnection = False
        Key(f, Keys.F9)
        Assert.Contains("ไม่สามารถสร้างข้อมูลได้ เนื่องจากไม่ได้กำหนดการเชื่อมต่อ หรือการเชื่อมต่อมีปัญหา", Messages)
        ' The trial's coupons used up.
        LocalScalar("insert into ibsguser (userid) select 'x' from (select 1 union all select 2 union all select 3 union all select 4 union all select 5) a, (select 1 union all select 2 union all select 3 union all select 4 union all select 5 union all select 6 union all select 7 union all select 8 union all select 9 union all select 10) b")
        Key(f, Keys.F9)
        Assert.Contains("จำนวนที่ให้ทดลองใช้งาน..ได้ถึงจุดสูงสุดแล้ว...ท่านจำเป็นที่จะต้องลงทะบียนใช้งานตัวจริง", Messages)
        Assert.Equal(0, Accounts("T").Rows.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub BatchPrintsOneCouponPerRoom()
        FreshFile()
        ClearAccounts()
        Dim f = ShowMain()
        Key(f, Keys.F1)
        f.CheckBox3.Checked = True
        For Each room In {"101", "102", "103"}
            f.TctxtRoom.Txt = room
            ' ActiveControl is set to the room box before each Enter, which adds that room to
            ' ListBox1.
            f.ActiveControl = f.TctxtRoom
            Key(f, Keys.Enter)
        Next
        Assert.Equal(3, f.ListBox1.Items.Count)
        ' Button4 removes the selected middle room, so F9 makes two coupons in list order: T1 for
        ' 101 and T2 for 103. Button5 then empties the list.
        f.ListBox1.SelectedIndex = 1
        f.Button4.PerformClick()
        Dim since = Now.AddSeconds(-1)
        Key(f, Keys.F9)
        Assert.Equal({"T1", "T2"}, Accounts("T").Rows.Cast(Of DataRow).Select(Function(r) CStr(r("a_login"))))
        Assert.Equal({"101", "103"}, LocalScalar("select group_concat(paperid) from ibsguser").ToString.Split(","c))
        Dim printed = Slips(since, 2)
        Assert.Contains("101", printed(0))
        Assert.Contains("103", printed(1))
        f.Button5.PerformClick()
        Assert.Equal(0, f.ListBox1.Items.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub PageKeysCountUpAndDownButNotBelowOne()
        FreshFile()
        Dim f = ShowMain()
        ' PageDown raises the count from 1 to 2, and two PageUps bring it back to 1 and no lower.
        Key(f, Keys.PageDown)
        Assert.Equal("2", f.notxt.Txt)
        Key(f, Keys.PageUp)
        Key(f, Keys.PageUp)
        Assert.Equal("1", f.notxt.Txt)
        f.Close()
    End Sub

    <Fact>
    Public Sub TheProgramStartsFromItsExeAndQuits()
        FreshFile(False)
        dbcon.Close()
        Dim exe As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "InstantCoupon.exe")
        Using p As Process = Process.Start(New ProcessStartInfo("mono", "'" & exe & "'") With {.UseShellExecute = False})
            ' The trial's message, then the policy note, each answered with Enter; then the quit button.
            Threading.Thread.Sleep(8000)
            ' The click lands at 1045,390 inside the window, so it depends on the window's layout.
            ' The test passes only if the process ends within 20 seconds.
            Shell("xdotool key Return; sleep 1; xdotool key Return; sleep 1; xdotool search --name 'Instant Coupon' windowfocus --sync mousemove --window %1 1045 390 click 1")
            Assert.True(p.WaitForExit(20000))
        End Using
    End Sub
End Class
