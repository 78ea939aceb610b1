Imports System.IO
Imports System.Net
''' <summary>
''' Downloads a URL to a file in one blocking call and raises its events on the caller's thread. It
''' reports the size, then progress after each 8 KB chunk, then FileDownloadComplete, or
''' FileDownloadFailed with the exception.
''' </summary>
Public Class WebFileDownloader
    Public Event FileDownloadSizeObtained(ByVal iFileSize As Long)
    Public Event AmountDownloadedChanged(ByVal iNewProgress As Long)
    Public Event FileDownloadComplete()
    Public Event FileDownloadFailed(ByVal ex As Exception)

    Public Sub DownloadFileWithProgress(ByVal URL As String, ByVal Location As String)
        Try
            Using response As WebResponse = WebRequest.Create(URL).GetResponse()
                Dim size As Long = response.ContentLength
                RaiseEvent FileDownloadSizeObtained(size)
                Using remote As Stream = response.GetResponseStream(), local As New FileStream(Location, FileMode.Create)
                    Dim buffer(8191) As Byte
                    Dim total As Long = 0
                    Dim n As Integer = remote.Read(buffer, 0, buffer.Length)
                    While n > 0
                        local.Write(buffer, 0, n)
                        total += n
                        ' ContentLength is -1 when the server sends no length, and Math.Min then
                        ' reports -1 on every chunk. Otherwise progress never passes the announced
                        ' size.
                        RaiseEvent AmountDownloadedChanged(Math.Min(total, size))
                        n = remote.Read(buffer, 0, buffer.Length)
                    End While
                End Using
            End Using
            RaiseEvent FileDownloadComplete()
        Catch ex As Exception
            RaiseEvent FileDownloadFailed(ex)
        End Try
    End Sub

    Public Shared Function FormatFileSize(ByVal Size As Long) As String
        ' 1536 gives 1.50 KB, 1048576 gives 1.00 MB and 500 gives 500 bytes; the decimal mark
        ' follows the current culture.
        If Size >= 1048576 Then Return (Size / 1048576).ToString("0.00") & " MB"
        If Size >= 1024 Then Return (Size / 1024).ToString("0.00") & " KB"
        Return Size & " bytes"
    End Function
End Class
