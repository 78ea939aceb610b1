''' <summary>
''' Lets the user pick a folder by browsing or typing. On closing, MPath takes the box's text when
''' the dialog result is OK and is emptied otherwise.
''' </summary>
Public Class manualPathFrm
    Private Sub btnBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBrowse.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then TextBox1.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub manualPathFrm_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        If DialogResult = DialogResult.OK Then MPath = TextBox1.Text Else MPath = ""
    End Sub
End Class
