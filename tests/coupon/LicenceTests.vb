Imports System.Reflection
Imports InstantCoupon

' The licence control as coupon's start and Settings' registration tab use it, and the
' maker's text box's numeric input. No valid key is made: only wrong keys are tried.
Public Class LicenceTests

    <Fact>
    Public Sub LicenceCheckGivesTrialRefusesAWrongKeyAndThrowsWithoutItsFile()
        FreshFile()
        Dim check As New TcRegister.TCRegister
        ' A fresh file gives 0. After a key that does not check is stored in the lic row, the
        ' result is -1.
        Assert.Equal(0, check.ZZcheck_license("ITCP", True, "ibsg.accdb"))
        LocalScalar("update lic set licky = 'AAAA-BBBB', custid = 'shop', licno = '3' where prog = 'ITCP'")
        Assert.Equal(-1, check.ZZcheck_license("ITCP", True, "ibsg.accdb"))
        ' Naming a database file that does not exist makes the check throw. Any exception type
        ' passes.
        Assert.ThrowsAny(Of Exception)(Function() check.ZZcheck_license("ITCP", True, "missing.accdb"))
    End Sub

    <Fact>
    Public Sub RegistrationTabShowsTheMachineIdAndRefusesAWrongKey()
        FreshFile()
        Dim s As New Setting
        s.Show()
        s.TabControl1.SelectedTab = s.TabPage5
        Application.DoEvents()
        Dim tab = s.TcRegister2
        ' The registration tab shows the same machine ID that ProCheck.GetID gives.
        Assert.Equal(New procheck.ProCheck().GetID(), tab.Controls("txtMachineID").Text)
        tab.Controls("txtUserID").Text = "shop"
        tab.Controls("txtLicense").Text = "3"
        tab.Controls("txtKey").Text = "AAAA-BBBB"
        DirectCast(tab.Controls("btnRegister"), Button).PerformClick()
        Assert.Contains("รหัสลงทะเบียนไม่ถูกต้อง", Messages)
        ' After the refused key, licky keeps the dump's empty value and the license flag stays
        ' False.
        Assert.Equal("", LocalScalar("select licky from lic where prog = 'ITCP'"))
        Assert.False(license)
        s.Close()
    End Sub

    <Fact>
    Public Sub ASavedKeyThatNoLongerChecksTurnsTheProgramBackToATrial()
        FreshFile()
        LocalScalar("update lic set licky = 'AAAA-BBBB', custid = 'shop', licno = '3' where prog = 'ITCP'")
        ' The flag is set as though the stored key had been accepted at start. Opening the
        ' registration tab checks the key again and turns the flag off.
        license = True
        Dim s As New Setting
        s.Show()
        s.TabControl1.SelectedTab = s.TabPage5
        Application.DoEvents()
        Assert.Contains("โปรแกรมปรับสถานะเป็นชุดทดลอง", Messages)
        Assert.False(license)
        s.Close()
    End Sub

    ' True when the box drops the typed character.
    Private Shared Function Drops(ByVal box As TcTextbox.TcTextBox, ByVal c As Char) As Boolean
        Dim e As New KeyPressEventArgs(c)
        ' TcTextBox holds its typing control as Controls(0). That control's protected OnKeyPress
        ' is called by reflection, and Handled is True when the key is swallowed.
        box.Controls(0).GetType.GetMethod("OnKeyPress", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(box.Controls(0), {e})
        Return e.Handled
    End Function

    <Fact>
    Public Sub NumericBoxesTakeDigitsOnly()
        ' The form is never shown and no FreshFile runs, because the constructor alone creates the
        ' boxes.
        Dim f As New coupon
        For Each c In {"5"c, "a"c, "-"c}
            ' For notxt, "5" is kept while "a" and "-" are dropped. TcTxtID, by contrast, keeps a
            ' letter.
            Assert.Equal(c <> "5"c, Drops(f.notxt, c))
        Next
        Assert.False(Drops(f.TcTxtID, "a"c))
    End Sub
End Class
