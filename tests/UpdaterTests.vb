Imports System.Diagnostics
Imports System.IO

''' <summary>The updater, run as fログイン runs it (`更新処理.exe 1` in the program's folder). It ends with End, so it runs
''' as a process of its own, in a copy of the program's folder whose デジそろ.exe is an older file.</summary>
Public Class UpdaterTests
    <Fact>
    Public Sub UpdaterDownloadsTheNewProgramAndStartsIt()
        Dim served = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "デジそろ.exe")
        ' Port 0 makes the system pick an unused loopback port; the listener is stopped again so
        ' the HttpListener below can bind the same number.
        Dim port = FreePort()
        Dim server As New Net.HttpListener
        server.Prefixes.Add("http://127.0.0.1:" & port & "/")
        server.Start()
        ' The program's bytes are read once and served on a background task, so the updater
        ' downloads an exact copy of the test's own デジそろ.exe.
        Threading.Tasks.Task.Run(Sub() Serve(server, File.ReadAllBytes(served)))
        Dim folder = ProgramFolder()
        Try
            ' Stores the served file's version and the local URL in the management row, so the
            ' folder's older デジそろ.exe is due for replacement.
            SetVersion(FileVersionInfo.GetVersionInfo(served).FileVersion, "http://127.0.0.1:" & port & "/デジそろ.exe")
            Dim updater = RunUpdater(folder, New Collections.Concurrent.ConcurrentQueue(Of String))
            Pump(Function() updater.HasExited, 60)
            ' The folder's デジそろ.exe began as a copy of MySqlConnector.dll, so this comparison
            ' passes only after the updater has written the downloaded bytes over it.
            Assert.Equal(File.ReadAllBytes(served), File.ReadAllBytes(Path.Combine(folder, "デジそろ.exe")))
            ' Once the file is replaced, the updater is expected to launch it; Started finds that
            ' process by its command line.
            Pump(Function() Started(folder).Any(), 10)
        Finally
            ' Every program the updater started is killed and awaited before the folder is
            ' deleted.
            For Each p In Started(folder)
                p.Kill()
                p.WaitForExit()
            Next
            server.Close()
            ' Restores the version and empties the URL, the same values the other test leaves
            ' behind.
            SetVersion("1.0.0.0", "")
            Directory.Delete(folder, True)
            CloseAll()
        End Try
    End Sub

    <Fact>
    Public Sub UpdaterShowsTheMessageWhenTheServerDoesNotAnswer()
        Dim folder = ProgramFolder()
        Dim old = File.ReadAllBytes(Path.Combine(folder, "デジそろ.exe"))
        Dim output As New Collections.Concurrent.ConcurrentQueue(Of String)
        Dim updater As Process = Nothing
        Try
            ' Nothing listens on this fresh port, so the download fails to connect.
            SetVersion("1.0.0.0", "http://127.0.0.1:" & FreePort() & "/デジそろ.exe")
            updater = RunUpdater(folder, output)
            ' MessageBox.Show is traced by mono, so its call and arguments appear in the captured
            ' output; waiting for the trace line means the message has been shown.
            Pump(Function() String.Concat(output).Contains("MessageBox:Show"), 60)
            Assert.Contains("サーバーとの接続ができませんでした。しばらくしてから実行して下さい。", String.Concat(output))
            ' The shown message box is still waiting to be closed, so the updater must still be
            ' running.
            Assert.False(updater.HasExited)
            Assert.Equal(old, File.ReadAllBytes(Path.Combine(folder, "デジそろ.exe")))
            Assert.Empty(Started(folder))
        Finally
            If updater IsNot Nothing AndAlso Not updater.HasExited Then updater.Kill() : updater.WaitForExit()
            SetVersion("1.0.0.0", "")
            Directory.Delete(folder, True)
            CloseAll()
        End Try
    End Sub

    ''' <summary>A new folder holding the program's parts and settingdata.xml, with an older file as デジそろ.exe.</summary>
    Private Function ProgramFolder() As String
        Dim bin = AppDomain.CurrentDomain.BaseDirectory
        ' A GUID-named folder keeps each test's copy separate.
        Dim folder = Path.Combine(Path.GetTempPath(), "updater-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each f In Directory.GetFiles(bin, "*.dll").Concat({Path.Combine(bin, "settingdata.xml")})
            File.Copy(f, Path.Combine(folder, Path.GetFileName(f)))
        Next
        File.Copy(Path.Combine(bin, "MySqlConnector.dll"), Path.Combine(folder, "デジそろ.exe"))
        Return folder
    End Function

    ''' <summary>Starts `更新処理.exe 1` in the folder; its output (with its message boxes traced) goes into output.</summary>
    Private Function RunUpdater(folder As String, output As Collections.Concurrent.ConcurrentQueue(Of String)) As Process
        ' The updater is run through mono with the argument 1, and its path is quoted as a single
        ' argument.
        Dim info As New ProcessStartInfo("mono", """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "更新処理.exe") & """ 1") With {
            .WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8}
        ' This trace option makes mono print MessageBox.Show calls into the redirected output.
        info.EnvironmentVariables("MONO_ENV_OPTIONS") = "--trace=M:System.Windows.Forms.MessageBox:Show"
        Dim p = Process.Start(info)
        ' At end of stream e.Data is Nothing; String.Concat treats it as empty.
        AddHandler p.OutputDataReceived, Sub(s, e) output.Enqueue(e.Data)
        p.BeginOutputReadLine()
        Return p
    End Function

    ''' <summary>The running programs started from the folder's デジそろ.exe, found by their command lines.</summary>
    Private Function Started(folder As String) As List(Of Process)
        Started = New List(Of Process)
        ' On Linux each all-digit directory under /proc is a running process.
        For Each d In Directory.GetDirectories("/proc").Where(Function(x) Path.GetFileName(x).All(AddressOf Char.IsDigit))
            Try
                ' A process can exit between listing and reading, so failures are ignored and that
                ' process is skipped.
                If File.ReadAllText(d & "/cmdline").Contains(Path.Combine(folder, "デジそろ.exe")) Then
                    Started.Add(Process.GetProcessById(CInt(Path.GetFileName(d))))
                End If
            Catch ex As Exception
            End Try
        Next
    End Function

    Private Sub SetVersion(version As String, url As String)
        Sql("UPDATE [管理ﾌｧｲﾙ] SET KAN_Version1 = ?, KAN_AppURL1 = ? WHERE KAN_No = 1", version, url)
    End Sub

    Private Function FreePort() As Integer
        Dim l As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        l.Start()
        FreePort = CType(l.LocalEndpoint, Net.IPEndPoint).Port
        l.Stop()
    End Function

    ''' <summary>Answers every request with the file's bytes until the server is closed.</summary>
    Private Sub Serve(server As Net.HttpListener, bytes As Byte())
        Try
            Do
                ' Closing the server makes GetContext throw, which ends the loop through the empty
                ' Catch.
                Dim c = server.GetContext()
                c.Response.OutputStream.Write(bytes, 0, bytes.Length)
                c.Response.Close()
            Loop
        Catch ex As Exception
        End Try
    End Sub
End Class
