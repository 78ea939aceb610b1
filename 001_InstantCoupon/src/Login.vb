Public Class Login

    ''' <summary>
    ''' The password is right when its Encrypt matches adpass. A new install has no adpass yet, so
    ''' an empty password opens Settings and one can be set there.
    ''' </summary>
    Function CheckPassword(ByVal password As String) As Boolean
        DBcmd.Connection = dbcon
        DBcmd.CommandText = "Select adpass from ibsgsetting where id = 1"
        Dim adpass As String = DBcmd.ExecuteScalar().ToString
        Return Encrypt(password) = adpass Or (adpass.Length = 0 And password.Length = 0)
    End Function

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        If CheckPassword(TxtPassword.Text) Then
            TxtPassword.Text = ""
            Me.Hide()
            Setting.ShowDialog()
            Me.Close()
        Else
            MsgBox("รหัสผ่านไม่ถูกต้อง", , "หมายเหตุ")
            TxtPassword.SelectAll()
        End If
    End Sub
End Class
