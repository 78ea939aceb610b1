Partial Class Form1
    Protected Overrides Sub OnLoad(ByVal e As System.EventArgs)
        Visible = False
        Visible = True
        MyBase.OnLoad(e)
    End Sub
End Class
