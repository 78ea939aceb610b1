' Stands in for Windows' Form.Show called inside Load: there Me.Show() in Form1_Load shows the form,
' while Mono maps a form only after its Load handler returns, and Form1_Load runs the whole update
' and ends with End. The online update hides Panel1 just before its version check and Me.Show(), so
' the form is mapped then and its progress bar is seen. Compiled only where '$(OS)' is not
' Windows_NT (see UpdateEngine.vbproj).
Partial Class Form1
    Dim shownOnMono As Boolean

    Private Sub Panel1_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Panel1.VisibleChanged
        If Panel1.Visible OrElse Not Visible OrElse shownOnMono Then Exit Sub
        shownOnMono = True
        Visible = False
        Visible = True
    End Sub
End Class
