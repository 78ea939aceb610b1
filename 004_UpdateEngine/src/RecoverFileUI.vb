Imports System.IO
''' <summary>
''' Restores a backup chosen from the subfolders of BackUpPath by copying its contents over AppPath.
''' runRecoverFile must run first, since it sets both paths before showing the form.
''' </summary>
Public Class RecoverFileUI
    Dim AppPath As String
    Dim BackUpPath As String

    Public Sub runRecoverFile(ByVal pAppPath As String, ByVal pBackUpPath As String)
        AppPath = pAppPath
        BackUpPath = pBackUpPath
        ' A missing backup folder counts as empty, so the user gets msg14 and the form never
        ' opens.
        Dim backups As String() = If(Directory.Exists(BackUpPath), Directory.GetDirectories(BackUpPath), {})
        If backups.Length = 0 Then
            MsgBox(Form1.msg14, , Form1.Msgheader1)
            Exit Sub
        End If
        For Each folder As String In backups
            ListBox1.Items.Add(Path.GetFileName(folder))
        Next
        Text = Form1.msg11
        btnRestore.Text = Form1.msg21
        btnExit.Text = Form1.msg22
        ShowDialog()
    End Sub

    Private Sub btnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRestore.Click
        ' Checks run in order: a selection, a non-empty backup folder, then a Yes answer.
        If ListBox1.SelectedIndex < 0 Then
            MsgBox(Form1.msg11, , Form1.Msgheader1)
            Exit Sub
        End If
        Dim folder As String = Path.Combine(BackUpPath, ListBox1.SelectedItem.ToString)
        If Directory.GetFileSystemEntries(folder).Length = 0 Then
            MsgBox(Form1.msg13, , Form1.Msgheader1)
            Exit Sub
        End If
        If MsgBox(Form1.msg9, MsgBoxStyle.YesNo, Form1.Msgheader1) = MsgBoxResult.No Then Exit Sub
        Try
            ' Top-level files are copied first, then whole subfolders, each one overwriting. A
            ' failure partway leaves the earlier copies in place, reports msg12 with the error and
            ' keeps the form open.
            For Each f As String In Directory.GetFiles(folder)
                My.Computer.FileSystem.CopyFile(f, Path.Combine(AppPath, Path.GetFileName(f)), True)
            Next
            For Each d As String In Directory.GetDirectories(folder)
                My.Computer.FileSystem.CopyDirectory(d, Path.Combine(AppPath, Path.GetFileName(d)), True)
            Next
            MsgBox(Form1.msg10, , Form1.Msgheader1)
            Close()
        Catch ex As Exception
            MsgBox(Form1.msg12 + vbCrLf + ex.Message, , Form1.Msgheader1)
        End Try
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Close()
    End Sub
End Class
