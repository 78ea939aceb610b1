Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports Xunit

' Each test runs the built UpdateEngine.exe under Mono (the run is under xvfb-run) with the
' arguments that 001's Settings passes, on folders made here, and answers its windows by clicking
' them with xdotool (Mono names each control's X window by its text).
Public Class UpdateEngineTests
    Implements IDisposable

    ''' <summary>
    ''' Every instance, and so every test, gets its own temporary root.
    ''' </summary>
    ReadOnly root As String = Path.Combine(Path.GetTempPath(), "uetest" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Field initializers run in declaration order, so root is already set when Folder runs.
    ''' </summary>
    ReadOnly prog As String = Folder("prog")
    ReadOnly clicked As New HashSet(Of String)
    ''' <summary>
    ''' A sleep process whose id is passed with p. The online update is expected to end it.
    ''' </summary>
    ReadOnly caller As Process = Process.Start(New ProcessStartInfo("sleep", "120") With {.UseShellExecute = False})
    Dim server As Process, url As String

    Public Sub New()
        Engine(prog)
        Put(prog, "InstantCoupon.exe", "old") : Put(prog, "data/a.txt", "old data") : Put(prog, "other.txt", "keep")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' server stays Nothing in the tests that never call Serve.
        For Each p In {caller, server}
            If p IsNot Nothing AndAlso Not p.HasExited Then p.Kill()
        Next
        Directory.Delete(root, True)
    End Sub

    Function Folder(name As String) As String
        Return Directory.CreateDirectory(Path.Combine(root, name)).FullName
    End Function

    Shared Sub Put(dir As String, name As String, text As String)
        ' The parent folders are created first, so names such as data/a.txt work.
        Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(dir, name)))
        File.WriteAllText(Path.Combine(dir, name), text)
    End Sub

    Shared Function Read(dir As String, name As String) As String
        Return File.ReadAllText(Path.Combine(dir, name))
    End Function

    ' A copy of UpdateEngine.exe in dir, its connection check pointed at the test server (Serve sets the port).
    Sub Engine(dir As String)
        For Each f In {"UpdateEngine.exe", "UpdateEngine.exe.config", "DotNetZip.dll"}
            File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, f), Path.Combine(dir, f))
        Next
        Dim cfg = Path.Combine(dir, "UpdateEngine.exe.config")
        ' The config's connection-check address is replaced with a local tag.txt address. Its
        ' {port} marker is filled in by Serve.
        File.WriteAllText(cfg, File.ReadAllText(cfg).Replace("https://www.google.co.th/?gws_rd=ssl", "http://127.0.0.1:{port}/tag.txt"))
    End Sub

    ' Serves tag.txt (and update.zip when given) with python3 -m http.server on a free port.
    Sub Serve(tag As String, withZip As Boolean)
        Dim srv = Folder("srv")
        ' tag.txt holds the served version, which the engine compares with its c argument.
        Put(srv, "tag.txt", tag & vbLf)
        If withZip Then
            Using z As New Ionic.Zip.ZipFile()
                z.AddEntry("InstantCoupon.exe", "new")
                z.AddEntry("data/a.txt", "new data")
                z.Save(Path.Combine(srv, "update.zip"))
            End Using
        End If
        Dim l As New TcpListener(IPAddress.Loopback, 0)
        ' Port 0 lets the system choose a free port. The listener is stopped again so that python
        ' can bind it.
        l.Start() : Dim port = CType(l.LocalEndpoint, IPEndPoint).Port : l.Stop()
        server = Process.Start(New ProcessStartInfo("python3", $"-m http.server {port} --bind 127.0.0.1") With {.WorkingDirectory = srv, .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True})
        ' Reading stderr asynchronously drains the request log that http.server writes there.
        server.BeginErrorReadLine()
        url = $"http://127.0.0.1:{port}/"
        Dim cfg = Path.Combine(prog, "UpdateEngine.exe.config")
        ' Only prog's config gets the port. A copy made elsewhere by Engine keeps the marker.
        File.WriteAllText(cfg, File.ReadAllText(cfg).Replace("{port}", port.ToString()))
        ' Waits up to 100 times 100 ms until the server accepts a connection. If it never does,
        ' the method returns anyway.
        For i = 1 To 100
            Try
                Using c As New TcpClient("127.0.0.1", port)
                End Using
                Exit Sub
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

    Shared Function Xdo(args As String) As String
        Using p = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False, .RedirectStandardOutput = True})
            Dim s = p.StandardOutput.ReadToEnd()
            p.WaitForExit()
            Return s
        End Using
    End Function

    ' Waits for a visible window named exactly name that was not clicked before in this run.
    Function Find(name As String) As String
        For i = 1 To 150
            ' The name is matched as an anchored pattern, and xdotool prints one window id per
            ' line. Ids clicked earlier in this run are skipped, so two OK boxes in a row are told
            ' apart.
            Dim w = Xdo($"search --onlyvisible --name ""^{name}$""").Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).FirstOrDefault(Function(id) Not clicked.Contains(id))
            ' The pause gives the window time to finish drawing before it is clicked.
            If w IsNot Nothing Then Threading.Thread.Sleep(300) : Return w
            Threading.Thread.Sleep(200)
        Next
        Throw New TimeoutException("no window " & name)
    End Function

    ''' <summary>
    ''' The default point, 5 by 5, lies just inside the control's top-left corner.
    ''' </summary>
    Sub Click(name As String, Optional x As Integer = 5, Optional y As Integer = 5)
        Dim w = Find(name)
        ' The id is recorded before the click, so Find does not return this window again.
        clicked.Add(w)
        Xdo($"mousemove --window {w} {x} {y} click 1")
    End Sub

    ' Runs UpdateEngine.exe in dir with args; answer() clicks through its windows; then it must end.
    Sub Run(dir As String, args As String, answer As Action)
        Dim psi As New ProcessStartInfo("mono", "UpdateEngine.exe " & args) With {.WorkingDirectory = dir, .UseShellExecute = False}
        ' MONO_IOMAP=all makes Mono accept paths that differ in case or use backslashes.
        psi.EnvironmentVariables("MONO_IOMAP") = "all"
        clicked.Clear() ' a new process may be given the window ids of one that ended
        Using p = Process.Start(psi)
            Try
                answer()
                ' The engine gets 30 seconds to exit after the answers. Finally kills it if it is
                ' still running, so Dispose can delete the folders.
                Assert.True(p.WaitForExit(30000), "UpdateEngine did not end")
            Finally
                If Not p.HasExited Then p.Kill()
            End Try
        End Using
    End Sub

    Sub AssertProgramUnchanged()
        Assert.Equal("old", Read(prog, "InstantCoupon.exe"))
        Assert.Equal("old data", Read(prog, "data/a.txt"))
        Assert.True(File.Exists(Path.Combine(prog, "UpdateEngine.exe")))
    End Sub

    Function BackUpFolder(dir As String) As String
        ' Single requires exactly one backup folder.
        Return Directory.GetDirectories(Path.Combine(dir, "BackUp")).Single()
    End Function

    <Fact>
    Public Sub OnlineUpdateEndsCallerBacksUpAndCopiesNewFiles()
        Serve("V1.01", True)
        ' cV1.00 is older than the served V1.01, and a0 is the online mode, so the update runs.
        Run(prog, $"p{caller.Id} len-GB cV1.00 s{url} a0", Sub()
                                                             Click("OK") ' msg2: the program will be closed
                                                             Click("OK") ' msg8: update completed
                                                         End Sub)
        Assert.True(caller.HasExited)
        Assert.Equal("new", Read(prog, "InstantCoupon.exe"))
        Assert.Equal("new data", Read(prog, "data/a.txt"))
        ' other.txt is not in the zip. It stays in place and is not backed up, because the backup
        ' holds only the files the update replaced.
        Assert.Equal("keep", Read(prog, "other.txt"))
        Dim bak = BackUpFolder(prog)
        Assert.Equal("old", Read(bak, "InstantCoupon.exe"))
        Assert.Equal("old data", Read(bak, "data/a.txt"))
        Assert.False(File.Exists(Path.Combine(bak, "other.txt")))
        ' The downloaded zip and its extraction folder are gone after the update.
        Assert.False(File.Exists(Path.Combine(prog, "update.zip")))
        Assert.False(Directory.Exists(Path.Combine(prog, "update")))
    End Sub

    <Fact>
    Public Sub OnlineUpdateStopsOnNewerVersionMissingTagAndFailedDownload()
        Serve("V1.09", False)
        ' No tag.txt there: the updater's exit call ends it, with no question left open.
        Run(prog, $"p{caller.Id} len-GB cV1.00 s{url}missing/ a0", Sub()
                                                                 End Sub)
        Assert.False(caller.HasExited)
        AssertProgramUnchanged()

        ' V1.010 (build 10) is newer than V1.09 (build 9).
        Run(prog, $"p{caller.Id} len-GB cV1.010 s{url} a0", Sub() Click("OK")) ' msg1: already the latest
        Assert.False(caller.HasExited)
        ' When the program is already the latest, nothing is downloaded.
        Assert.False(File.Exists(Path.Combine(prog, "update.zip")))
        AssertProgramUnchanged()

        ' This server has no update.zip, so the download fails.
        Run(prog, $"p{caller.Id} len-GB cV1.00 s{url} a0", Sub()
                                                             Click("OK") ' msg2
                                                             Click("OK") ' msg7: download failed
                                                             Click("OK") ' msg18 with msg3: no zip to extract
                                                         End Sub)
        AssertProgramUnchanged()
        ' No backup folder is made when nothing is copied.
        Assert.False(Directory.Exists(Path.Combine(prog, "BackUp")))
    End Sub

    <Fact>
    Public Sub OnlineUpdateReportsAFileItCannotReplace()
        Serve("V1.01", True)
        Dim locked = Path.Combine(prog, "InstantCoupon.exe")
        ' chattr +i makes the file immutable, so the engine cannot replace it. The flag is removed
        ' in Finally so that Dispose can delete the folder.
        Process.Start("chattr", $"+i {locked}").WaitForExit()
        Try
            Run(prog, $"p{caller.Id} len-GB cV1.00 s{url} a0", Sub()
                                                                 Click("OK") ' msg2
                                                                 Click("OK") ' msg18: the copy failed
                                                             End Sub)
        Finally
            Process.Start("chattr", $"-i {locked}").WaitForExit()
        End Try
        ' The other file in the zip is not copied in either.
        Assert.Equal("old data", Read(prog, "data/a.txt"))
    End Sub

    <Fact>
    Public Sub RestoreCopiesTheChosenBackupBack()
        ' The only backup, so it is the first row of the restore list.
        Dim bak = Folder("prog/BackUp/01-01-2025 Time= 10-00")
        Put(bak, "InstantCoupon.exe", "backup") : Put(bak, "data/a.txt", "backup data")
        Run(prog, "p1 len-GB cV1.00 shttp://127.0.0.1/ a1", Sub()
                                                                ' The click at 40 by 20 falls inside the list's
                                                                ' first row and selects it.
                                                                Click("Please select to restore ", 40, 20) ' the list's first row
                                                                Click("Restore")
                                                                Click("Yes") ' msg9
                                                                Click("OK") ' msg10
                                                            End Sub)
        Assert.Equal("backup", Read(prog, "InstantCoupon.exe"))
        Assert.Equal("backup data", Read(prog, "data/a.txt"))
        ' The restore copies back only the files the backup holds. other.txt stays.
        Assert.Equal("keep", Read(prog, "other.txt"))
    End Sub

    <Fact>
    Public Sub RestoreWithoutBackupsSaysSoAndEnds()
        ' With no BackUp folder, the engine shows one message and ends.
        Run(prog, "p1 len-GB cV1.00 shttp://127.0.0.1/ a1", Sub() Click("OK")) ' msg14
        AssertProgramUnchanged()
    End Sub

    <Fact>
    Public Sub ManualUpdateBacksUpAndCopiesTheEnginesFolderIn()
        Dim newVer = Folder("new")
        ' In mode q the engine runs from the folder that holds the new files and asks for the
        ' folder to update.
        Engine(newVer)
        Put(newVer, "InstantCoupon.exe", "new") : Put(newVer, "data/a.txt", "new data")
        Run(newVer, "q", Sub()
                             Find("Manual Update")
                             ' The path is typed into the Manual Update window and confirmed with
                             ' Return.
                             Xdo($"type --delay 20 {prog}")
                             Xdo("key Return")
                             Click("OK") ' updated
                         End Sub)
        Assert.Equal("new", Read(prog, "InstantCoupon.exe"))
        Assert.Equal("new data", Read(prog, "data/a.txt"))
        Assert.Equal("old", Read(BackUpFolder(prog), "InstantCoupon.exe"))
    End Sub

    <Fact>
    Public Sub ManualUpdateAsksAgainForAMissingFolderAndEndsOnCancel()
        ' The engine runs from root, and the folder it is given does not exist.
        Engine(root)
        Run(root, "q", Sub()
                           Find("Manual Update")
                           Xdo($"type --delay 20 {root}/nothere")
                           Xdo("key Return")
                           Click("OK") ' no such folder
                           ' The Manual Update window was only found, never clicked, so Find
                           ' returns it again. The click focuses it before Escape is sent.
                           Xdo($"mousemove --window {Find("Manual Update")} 5 5 click 1")
                           Xdo("key Escape") ' its Cancel button
                       End Sub)
        AssertProgramUnchanged()
    End Sub
End Class
