Imports System.IO
Imports Ionic
Imports Ionic.Zip
Public Class Form1
    Public TargetFileName As String = "QPOS.exe"
    ''' <summary>
    ''' Decides whether update_now first asks the user and kills the process Pid before downloading.
    ''' It is set to True once the kill succeeds.
    ''' </summary>
    Public Pclose As Boolean
    ''' <summary>
    ''' Filled from the "p" argument and passed to Process.GetProcessById in update_now.
    ''' </summary>
    Public Pid As Integer 'process id
    ''' <summary>
    ''' Filled from the "a" argument. The value 0 runs the online update loop and 1 runs
    ''' recover_now; any other value does nothing before Form1_Load ends the program.
    ''' </summary>
    Dim action As Integer 'update or recovery
    ''' <summary>
    ''' Filled from the "s" argument and joined directly with file names such as tag.txt and
    ''' update.zip, so it must already end with the server's path separator.
    ''' </summary>
    Dim ServerUrl As String = ""
    ''' <summary>
    ''' Holds the first line of the downloaded tag file. perform_update drops its first character
    ''' before parsing it as a Version.
    ''' </summary>
    Dim LastestVersion As String = ""
    ''' <summary>
    ''' Filled from the "c" argument. Its first character is dropped before comparison, so a value
    ''' like "V1.4.2" becomes "1.4.2".
    ''' </summary>
    Dim CurrentVersion As String = ""
    '-----------------------------------------------
    Dim LocationPath As String = "" 'Application path
    Dim BackUpPath As String = "" 'BackUp Path
    Dim UpdatePath As String = "" 'Update Path
    Dim ServerFileName As String = "ServerPath.txt"
    ''' <summary>
    ''' Downloaded from ServerUrl and saved beside this executable, where GetLastestVersion reads it
    ''' back.
    ''' </summary>
    Dim VersionFileName As String = "tag.txt"
    Dim BackUpFolderName As String = "BackUp"
    ''' <summary>
    ''' Downloaded into the startup folder and extracted into a sibling folder with the same name
    ''' minus ".zip".
    ''' </summary>
    Dim ZipFileName As String = "update.zip"
    ''' <summary>
    ''' Used only for the tag file. No progress handlers are bound to it, unlike _Downloader.
    ''' </summary>
    Dim dn As New WebFileDownloader()

    ''' <summary>
    ''' The trailing space separates the date from "Time= " in backup folder names, giving names
    ''' like "dd-MM-yyyy Time= HH-mm".
    ''' </summary>
    Dim DateFormat As String = "dd-MM-yyyy "
    Public Event DownloadComplete()
    '********************* Label Language*****************
    Dim msg1 As String
    Dim msg2 As String
    Dim msg3 As String
    Dim msg4 As String
    Dim msg5 As String
    Dim msg6 As String
    Dim msg7 As String
    Dim msg8 As String
    ''' <summary>
    ''' Shared members can be read through the class name without a Form1 instance.
    ''' </summary>
    Public Shared msg9 As String
    Public Shared msg10 As String
    Public Shared msg11 As String
    Public Shared msg12 As String
    Public Shared msg13 As String
    Public Shared msg14 As String
    Public Shared msg15 As String
    Public Shared msg16 As String
    Public Shared msg17 As String
    Public Shared msg18 As String
#Region "Change Language"
    Public Shared msg19 As String
    Dim msg20 As String
    Public Shared msg21 As String
    Public Shared msg22 As String
    Public Shared Msgheader1 As String

    Dim tagfilepath As String = ""


    ''' <summary>
    ''' Reads only the first line of the file at tagfilepath. A missing file shows msg15 and returns
    ''' an empty string, and any exception also returns an empty string.
    ''' </summary>
    Private Function GetLastestOfflineVersion() As String
        Try

            Dim tag As String = ""
            Dim tagFile As String = tagfilepath
            If File.Exists(tagFile) Then
                Dim reader As New StreamReader(tagFile)
                tag = reader.ReadLine
                reader.Close()
            Else
                MsgBox(msg15)
                Return ""
            End If
            Return tag
        Catch ex As Exception
            Return ""
        End Try
    End Function


    ''' <summary>
    ''' An empty code falls back to "en-GB". Only the exact string "en-GB" selects English; every
    ''' other code, including other English variants, selects the Thai texts.
    ''' </summary>
    Private Sub LanguageListUI(ByVal langSelect As String)
        If langSelect.Length = 0 Then
            langSelect = "en-GB"
        End If

        Select Case langSelect
            Case "en-GB"
                Label2.Text = "Checking online connection .... Please wait"
                Msgheader1 = "Message"
                msg1 = "You have the lastest version already..."
                msg2 = "Program will be close for new update"
                msg3 = "Incorrect ZIP File..."
                msg4 = "Can't connect to Server...Please try again."
                msg5 = "System can't detect version of this program...Please try again"
                msg6 = "You're not connected to internet..."
                msg7 = "An error has occured during downloading..."
                msg8 = "Update Completed please restart program again..."
                msg9 = "Program will be replace with this one ?"
                msg10 = "Completed Restore..please restart the program again"
                msg11 = "Please select to restore "
                msg12 = "Have problem in restoring...Please try again"
                msg13 = "No data..."
                msg14 = "No backup Data..."
                msg15 = "Can't detect the downloaded version....Please try again"
                msg16 = "Problem in copying offline file to apllication folder...Please try again"
                msg17 = "Have Problem in backing up files and folders...Please try again"
                msg18 = "Have problem in copying update files to folder...Please try again"
                msg19 = "Try another update ?"
                msg20 = "Have problem in update process..."
                msg21 = "Restore"
                msg22 = "Exit"
                btnUpdate.Text = "Online Update"
                btnRecovery.Text = "Restore"
            Case Else
                Label2.Text = "กรุณารอกสักครู่...กำลังตรวจสอบการเชื่อมต่ออินเทอร์เน็ต"
                Msgheader1 = "หมายเหตุ"
                msg1 = "โปรแกรมของคุณเป็นเวอร์ชั่นล่าสุดอยู่แล้ว..."
                msg2 = "จะทำการปิดโปรแกรมเพื่อทำการ Update"
                msg3 = "Zip File ที่เลือกไม่ถูกต้องกรุณาเลือกใหม่"
                msg4 = "ระบบไม่สามารถติดต่อ Server ได้...กรุณาลองใหม่อีกครั้ง"
                msg5 = "ระบบไม่สามารถหา Version ปัจจุบันของโปรแกรมได้...กรุณาลองใหม่อีกครั้ง"
                msg6 = "คุณไม่ได้เชื่อมต่อกับอินเทอร์เน็ต..."
                msg7 = "มีปัญหาในการ Download..."
                msg8 = "อัพเดทสำเร็จ กรุณาเปิดโปรแกรมใหม่อีกครั้ง"
                msg9 = "โปรแกรมจะถูกแทนที่ด้วย Version นี้?"
                msg10 = "กู้ไฟล์เสร็จเรียบร้อย...กรุณาเรียกใช้โปรแกรมใหม่"
                msg11 = "กรุณาเลือกข้อมูลที่จะทำการกู้คืน"
                msg12 = "มีปัญหาในการ Restore ให้ลองทำใหม่..."
                msg13 = "ไม่มีข้อมูล..."
                msg14 = "ไม่มีข้อมูลที่เคยสำรองเอาไว้..."
                msg15 = "ไม่สามารถตรวจเช็ค Version ที่ท่านได้ Download มา...กรุณาลองใหม่อีกครั้ง"
                msg16 = "มีปัญหาในการก็อปปี้ไฟล์ Offline เพื่อทำการ Update...ให้ลองใหม่อีกครั้ง"
                msg17 = "มีปัญหาในการสำรองไฟล์ในขั้นตอนสุดท้าย...ให้ลองใหม่อีกครั้ง"
                msg18 = "มีปัญหาในการก็อปปี้ไฟล์ในขั้นตอนสุดท้าย...ให้ลองใหม่"
                msg19 = "ท่านต้องการจะลองทำการ Update ใหม่อีกครั้ง ?"
                msg20 = "มีปัญหาในการอัพเดท.."
                msg21 = "กลับไป Version ก่อนหน้า"
                msg22 = "จบการทำงาน"
                btnUpdate.Text = "อัพเดทออนไลน์"
                btnRecovery.Text = "กลับไป Version ก่อนหน้า"
        End Select


    End Sub
#End Region
    Function Getversion() As String
        Dim i As Integer
        Dim N As Integer
        Dim sVersion As String
        sVersion = Application.ProductVersion
        i = sVersion.IndexOf(".", 0)
        Getversion = "V" & sVersion.Substring(0, i)
        N = sVersion.IndexOf(".", i + 1)
        Getversion = Getversion & "." & sVersion.Substring(i + 1, N - (i + 1))
        i = sVersion.IndexOf(".", N + 1)
        Getversion = Getversion & sVersion.Substring(N + 1, i - (N + 1))
    End Function


    ''' <summary>
    ''' Drives the whole run and ends the process on every path, so the form never waits for the
    ''' user. GetParameter must come first because it sets the action, server address, current
    ''' version, language and manual mode. Manual mode copies from the startup folder into a chosen
    ''' directory. Otherwise action 0 updates online and action 1 restores.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Me.Text & " " & Getversion()

        Panel1.Location = New Point(12, 9)
        ' With no command-line arguments, GetParameter ends the program here.
        GetParameter()
        If manualUpdate = True Then
            Dim pass As Boolean = False
            ' Shows the path dialog again until MPath names an existing directory. An empty MPath
            ' ends the program.
            While pass = False
                manualPathFrm.ShowDialog()
                If MPath.Length > 0 Then
                    If IO.Directory.Exists(MPath) Then
                        pass = True
                        Me.CopyFile()
                        End
                    Else
                        MsgBox("ไม่มี Directory ดังกล่าว...กรุณากำหนดใหม่", , "")
                        pass = False
                    End If

                Else
                    End
                End If
            End While
        End If
        ' A result of 1 means the update attempt failed. The loop retries only while the user
        ' answers Yes to msg19; perform_update returns 0 once update_now has run.
        Dim pass1 As Integer = 1
        If action = 0 Then 'update
            While pass1 = 1
                pass1 = perform_update()
                If pass1 = 1 Then
                    ' TopMost is turned off so the message box is not hidden behind the form, then
                    ' restored for the retry.
                    TopMost = False
                    If MsgBox(msg19, MsgBoxStyle.YesNo, Msgheader1) = MsgBoxResult.Yes Then
                        pass1 = 1
                        TopMost = True
                    Else
                        End
                    End If
                End If
            End While
        ElseIf action = 1 Then 'recovery
            recover_now()
            Me.Visible = False
        End If

        End
    End Sub

    ''' <summary>
    ''' Returns 1 when the connectivity check fails or the tag is empty, so the caller may retry.
    ''' Both versions must parse as System.Version after their first character is removed. For
    ''' example, tag "V1.5.0" against "V1.4.2" compares 1.5.0 with 1.4.2 and proceeds; an equal or
    ''' older online version shows msg1 and ends the program.
    ''' </summary>
    Function perform_update() As Integer
        If IsConnectedToInternet() Then
            LastestVersion = GetLastestVersion()
            If LastestVersion.Length = 0 Then Return 1
            LastestVersion = LastestVersion.Remove(0, 1)
            CurrentVersion = CurrentVersion.Remove(0, 1)
            Panel1.Visible = False
            If New Version(LastestVersion) <= New Version(CurrentVersion) Then
                TopMost = False
                MsgBox(msg1)
                End
            End If
            Me.Show()
            Panel1.Visible = False
            update_now()
            Return 0
        Else
            Return 1
        End If

    End Function
    ''' <summary>
    ''' The first letter of each argument, in any case, selects the field and the rest is its value.
    ''' For example, "p1234" sets Pid to 1234 and "a1" selects recovery. Every argument must be
    ''' non-empty because of Substring(0, 1), and unknown letters are ignored. Pid and action
    ''' receive strings converted implicitly to Integer.
    ''' </summary>
    Sub GetParameter()
        If My.Application.CommandLineArgs.Count > 0 Then
            For Each p As Object In My.Application.CommandLineArgs
                Dim chk As String = p.ToString.ToLower.Substring(0, 1)
                Select Case chk
                    Case "p" 'PID
                        Pid = p.ToString.Substring(1)
                    Case "l"
                        LanguageListUI(p.ToString.Substring(1))
                    Case "c"
                        CurrentVersion = p.ToString.Substring(1)
                    Case "s"
                        ServerUrl = p.ToString.Substring(1)
                    Case "a"
                        action = p.ToString.Substring(1)
                    Case "q"
                        manualUpdate = True
                End Select
            Next
        Else
            End
        End If
    End Sub
    ''' <summary>
    ''' Both branches download update.zip and call CopyFile. Only the first one asks for
    ''' confirmation with OK/Cancel and kills the process Pid. A failed kill is reported, but the
    ''' download still goes ahead; Cancel ends the program.
    ''' </summary>
    Function update_now()

        If Pclose = False Then
            TopMost = False
            Select Case MsgBox(msg2, MsgBoxStyle.OkCancel)
                Case MsgBoxResult.Ok 'check if qpos close
                    Try
                        Dim p As Process = Process.GetProcessById(Pid)
                        p.Kill()
                        Pclose = True
                    Catch exx As Exception
                        MsgBox(msg20 + " mod:btnUpdate_click,Flow1  " + exx.Message, , Msgheader1)
                    End Try
                    Try

                        ' Downloads into the startup folder through _Downloader, whose events
                        ' drive the progress bar.
                        Dim zipFile As String = Application.StartupPath + "\" & ZipFileName
                        lblStatus.Text = "Download UpdateFile"
                        lblStatus.Refresh()
                        _Downloader = New WebFileDownloader()
                        _Downloader.DownloadFileWithProgress(ServerUrl + ZipFileName, zipFile)
                        UpdatePath = Application.StartupPath + "\" & ZipFileName
                        Me.CopyFile()
                    Catch ex As Exception
                        MsgBox(msg20 + " mod:btnUpdate_click,Flow2  " + ex.Message, , Msgheader1)
                        End
                    End Try
                Case MsgBoxResult.Cancel
                    End
            End Select
            TopMost = True
        Else
            Try
                Dim zipFile As String = Application.StartupPath + "\" & ZipFileName
                lblStatus.Text = "Download UpdateFile"
                lblStatus.Refresh()
                _Downloader = New WebFileDownloader()
                _Downloader.DownloadFileWithProgress(ServerUrl + ZipFileName, zipFile)
                UpdatePath = Application.StartupPath + "\" & ZipFileName
                Me.CopyFile()
            Catch ex As Exception
                TopMost = False
                MsgBox(msg20 + " mod:btnUpdate_click,Flow3  " + ex.Message, , Msgheader1)
                End
            End Try
        End If
    End Function
    ''' <summary>
    ''' Keeps only the digit characters, so "V1.2.3" becomes "123". That string is converted to Long
    ''' on return, which fails when the input has no digits.
    ''' </summary>
    Function removechar(ByVal mytext As String) As Long
        Dim chararr() As Char = mytext.ToCharArray
        Dim str As String = ""
        For Each tmp As Char In chararr
            If Char.IsDigit(tmp) Then
                str &= tmp.ToString
            End If
        Next
        Return str
    End Function
    ''' <summary>
    ''' Hands the startup folder and its BackUp subfolder to RecoverFileUI. Any exception is shown
    ''' as a message and the caller continues.
    ''' </summary>
    Public Sub recover_now()
        Try
            Dim f1 As New RecoverFileUI
            f1.runRecoverFile(Application.StartupPath, Application.StartupPath + "\" + BackUpFolderName)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub btnRecovery_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRecovery.Click


    End Sub


    ''' <summary>
    ''' Overwrites the local tag file with the server copy and returns its first line. Execution
    ''' continues after Application.Exit, so a missing file returns an empty string, which
    ''' perform_update treats as a failure.
    ''' </summary>
    Private Function GetLastestVersion() As String
        Try

            Dim tag As String = ""
            Dim tagFile As String = Application.StartupPath + "\" + VersionFileName
            dn.DownloadFileWithProgress(ServerUrl + VersionFileName, tagFile)
            If File.Exists(tagFile) Then
                Dim reader As New StreamReader(tagFile)
                tag = reader.ReadLine
                reader.Close()
            Else
                Application.Exit()
            End If
            Return tag
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Only an HTTP 200 response from My.Settings.InternetCheckUrl within 10 seconds counts as
    ''' connected. Other statuses and exceptions, which GetResponse raises for most error statuses,
    ''' both show msg6 here, so callers do not report it again.
    ''' </summary>
    Public Function IsConnectedToInternet() As Boolean
        Try
            Dim request As Net.HttpWebRequest
            Dim response As Net.HttpWebResponse
            request = Net.WebRequest.Create(My.Settings.InternetCheckUrl)
            request.Timeout = 10000 '10 seconds
            response = request.GetResponse
            If response.StatusCode = Net.HttpStatusCode.OK Then
                response.Close()
                Return True
            Else
                Dim header As String = "Internet Connection"
                MsgBox(msg6, MsgBoxStyle.Exclamation, header)
                response.Close()
                Return False
            End If
        Catch ex As Exception
            Dim header As String = "Internet Connection"
            MsgBox(msg6, MsgBoxStyle.Exclamation, header)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' update_now assigns a new instance before each download. Assigning a WithEvents field
    ''' attaches the Handles methods below to that instance.
    ''' </summary>
    Private WithEvents _Downloader As WebFileDownloader

    ''' <summary>
    ''' Resets the bar to the file size. Convert.ToInt32 throws for sizes above Int32.MaxValue
    ''' bytes.
    ''' </summary>
    Private Sub _Downloader_FileDownloadSizeObtained(ByVal iFileSize As Long) Handles _Downloader.FileDownloadSizeObtained
        ProgBar.Value = 0
        ProgBar.Maximum = Convert.ToInt32(iFileSize)
    End Sub

    ''' <summary>
    ''' Forces the bar to full even if the last progress event fell short, then raises
    ''' DownloadComplete.
    ''' </summary>
    Private Sub _Downloader_FileDownloadComplete() Handles _Downloader.FileDownloadComplete
        ProgBar.Value = ProgBar.Maximum
        RaiseEvent DownloadComplete()
    End Sub

    Private Sub _Downloader_FileDownloadFailed(ByVal ex As Exception) Handles _Downloader.FileDownloadFailed
        MessageBox.Show(msg7 + ex.Message)
    End Sub

    ''' <summary>
    ''' DoEvents lets the form repaint and process messages between progress events. The label shows
    ''' the downloaded amount against the bar maximum.
    ''' </summary>
    Private Sub _Downloader_AmountDownloadedChanged(ByVal iNewProgress As Long) Handles _Downloader.AmountDownloadedChanged
        ProgBar.Value = Convert.ToInt32(iNewProgress)
        lblProgress.Text = WebFileDownloader.FormatFileSize(iNewProgress) + " of " + WebFileDownloader.FormatFileSize(ProgBar.Maximum) + " downloaded"
        Application.DoEvents()
    End Sub
    Sub unzip(ByVal pUpdatePath As String)
        Try
            Dim folder As String = pUpdatePath.Substring(0, pUpdatePath.Length - 4)
            Using zip As ZipFile = ZipFile.Read(pUpdatePath)
                Dim e As ZipEntry
                For Each e In zip
                    e.Extract(folder, ExtractExistingFileAction.OverwriteSilently)
                Next
            End Using
        Catch ex As Exception
            Throw New Exception(msg3, ex)
        End Try

    End Sub
    Dim pass As Boolean
    ''' <summary>
    ''' In automatic mode it extracts update.zip, backs up the files about to be replaced, copies
    ''' the extracted tree over the startup folder, deletes the zip and the extracted folder, then
    ''' ends. In manual mode the startup folder itself is the source and MPath is the target. In
    ''' both modes nothing is copied unless the backup succeeds.
    ''' </summary>
    Sub CopyFile()
        Try
            Dim pCheckfolder As String = ""
            If manualUpdate = False Then
                lblStatus.Text = "Unzip File"
                BackUpPath = Application.StartupPath + "\" + BackUpFolderName + "\"
                UpdatePath = Application.StartupPath + "\" & ZipFileName
                unzip(UpdatePath)

                pCheckfolder = UpdatePath.Substring(0, UpdatePath.Length - 4)
            Else
                BackUpPath = MPath + "\" + BackUpFolderName + "\"
                UpdatePath = Application.StartupPath
                pCheckfolder = Application.StartupPath
            End If

            lblStatus.Text = "Backup File"
            If manualUpdate = False Then
                ' The backup goes into a folder stamped with date and minute. Two runs within the
                ' same minute share a folder, and later copies overwrite earlier ones.
                pass = BackUp(Application.StartupPath, BackUpPath + Now.ToString(DateFormat) + "Time= " + Now.ToString("HH-mm") + "\", pCheckfolder)
            Else
                pass = BackUp(MPath, BackUpPath + Now.ToString(DateFormat) + "Time= " + Now.ToString("HH-mm") + "\", pCheckfolder)
            End If

            ' BackUp has already shown msg17, so this returns with the target left untouched.
            If pass = False Then
                Exit Sub
            End If
            lblStatus.Text = "Copy File"
            Dim files() As String, folders() As String
            If manualUpdate = False Then
                Try
                    ' Removes any earlier UpdateEngine1.exe so the rename below does not collide;
                    ' errors are ignored.
                    File.Delete(Application.StartupPath + "\UpdateEngine1.exe")
                Catch ex As Exception
                End Try

                ' The relative name resolves against the current directory. Windows allows a
                ' running executable to be renamed but not overwritten, so this frees the
                ' UpdateEngine.exe name for a copy from the update.
                My.Computer.FileSystem.RenameFile("UpdateEngine.exe", "UpdateEngine1.exe")
            End If
            files = Directory.GetFiles(pCheckfolder)
            Dim updateFile As String
            For Each updateFile In files
                Try
                    If manualUpdate = False Then
                        ' GetFileName returns a leading "\", so appending it to a path without a
                        ' trailing separator forms the full target path.
                        CopyFile(updateFile, Application.StartupPath + GetFileName(updateFile))
                    Else
                        CopyFile(updateFile, MPath + GetFileName(updateFile))
                    End If

                Catch ex As Exception
                    ' Rethrowing sends the failure to the outer handler, which shows msg18 and
                    ' leaves the remaining files uncopied.
                    Throw
                End Try

            Next

            folders = Directory.GetDirectories(pCheckfolder)
            Dim folder As String
            For Each folder In folders
                If manualUpdate = False Then
                    copyFolder(folder, Application.StartupPath + GetFileName(folder))
                Else
                    copyFolder(folder, MPath + GetFileName(folder))
                End If

            Next
            ' Cleanup runs only in automatic mode; in manual mode the source is the startup folder
            ' itself and must be kept.
            If manualUpdate = False Then
                File.Delete(Application.StartupPath + "\" & ZipFileName)
                Directory.Delete(pCheckfolder, True)
            End If

            If manualUpdate = False Then
                MsgBox(msg8)
            Else
                MsgBox("ได้ทำการ Update ให้แล้ว...", , "")
            End If
            End
        Catch ex As Exception
            MsgBox(msg18 + vbCrLf + ex.Message)
        End Try
    End Sub
    '//////////////////////////////////////// update  process ////////////////////////////////////////////////

    Function BackUp(ByVal pLocationPath As String, ByVal pBackUpPath As String, ByVal pZipPath As String) As Boolean
        ' Copies into pBackUpPath only the top-level files and folders of pLocationPath whose
        ' names, ignoring case, also appear in pZipPath. These are exactly what the update will
        ' overwrite. Returns False after showing msg17 on any error.
        Try
            Dim folders As String() = Directory.GetDirectories(pLocationPath)
            Dim files As String() = Directory.GetFiles(pLocationPath)
            Dim zipfolders As String() = Directory.GetDirectories(pZipPath)
            Dim zipfiles As String() = Directory.GetFiles(pZipPath)

            ' For example, if both trees contain a "Reports" folder, the whole local Reports
            ' folder is copied into the backup. Folders that exist only in the update are not
            ' backed up.
            For i As Integer = 0 To folders.Length - 1
                For j As Integer = 0 To zipfolders.Length - 1
                    If GetFileName(folders(i)).ToUpper = GetFileName(zipfolders(j)).ToUpper Then
                        copyFolder(pLocationPath + GetFileName(folders(i)), pBackUpPath + GetFileName(folders(i)))
                    End If
                Next
            Next

            ' For example, an update containing QPOS.exe causes the local QPOS.exe to be saved as
            ' backup\QPOS.exe. Exit For stops after the first matching name.
            For i As Integer = 0 To files.Length - 1
                For j As Integer = 0 To zipfiles.Length - 1
                    If GetFileName(files(i)).ToUpper = GetFileName(zipfiles(j)).ToUpper Then
                        CopyFile(pLocationPath + GetFileName(files(i)), pBackUpPath + GetFileName(files(i)))
                        Exit For
                    End If
                Next

            Next

            Return True
        Catch ex As Exception
            MsgBox(msg17)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Passing True makes an existing target file be overwritten instead of raising an error.
    ''' </summary>
    Private Sub CopyFile(ByVal FromLocation As String, ByVal ToLocation As String)
        My.Computer.FileSystem.CopyFile(FromLocation, ToLocation, True)
    End Sub
    Private Sub copyFolder(ByVal FromLocation As String, ByVal ToLocation As String)
        My.Computer.FileSystem.CopyDirectory(FromLocation, ToLocation, True)
    End Sub
    ''' <summary>
    ''' Returns the last path segment prefixed with "\", so "C:\app\data" gives "\data". A path with
    ''' no separator gives an empty string, so concatenation leaves only the base path.
    ''' </summary>
    Private Function GetFileName(ByVal filePath As String) As String
        If filePath.IndexOf(IO.Path.DirectorySeparatorChar) = -1 Then Return String.Empty
        Return "\" + filePath.Substring(filePath.LastIndexOf(IO.Path.DirectorySeparatorChar) + 1)
    End Function
End Class
