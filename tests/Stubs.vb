Imports System.IO

''' <summary>Points the program at the stand-ins in stubs/.</summary>
Public Module Stubs
    Private ReadOnly Root As String = Path.GetFullPath(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../stubs"))

    ''' <summary>
    ''' Starts the update server stand-in (Python's http.server) over a new folder holding the two
    ''' update files, and points the update settings (and the ping host) at it. Dispose stops it
    ''' and puts the settings back.
    ''' </summary>
    Public Function UpdateServer(version As String, download As String) As StandIn
        Dim folder = Path.Combine(Path.GetTempPath(), "update-" & Guid.NewGuid().ToString())
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "mccg-version.txt"), "版本" & vbLf & version & vbLf)
        File.WriteAllText(Path.Combine(folder, "mccg-download.txt"), download & vbLf)
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, Net.IPEndPoint).Port
        listener.Stop()
        Dim server = Process.Start(New ProcessStartInfo("python3", "-m http.server " & port & " --bind 127.0.0.1 --directory " & folder) With {.UseShellExecute = False, .RedirectStandardError = True, .RedirectStandardOutput = True})
        Dim settings = RW_MineCraft指令生成器.My.MySettings.Default
        Dim url = "http://127.0.0.1:" & port & "/"
        settings("PingHost") = "127.0.0.1"
        settings("UpdateServerUrl") = url
        settings("UpdateMirrorUrl") = url
        Dim deadline = DateTime.Now.AddSeconds(10)
        Do
            Try
                Using client As New Net.WebClient()
                    client.DownloadString(url & "mccg-version.txt")
                End Using
                Exit Do
            Catch ex As Net.WebException When DateTime.Now < deadline
                Threading.Thread.Sleep(100)
            End Try
        Loop
        Return New StandIn With {.Server = server}
    End Function

    Public Class StandIn
        Implements IDisposable
        Public Server As Process

        ''' <summary>Stops the server; the settings keep pointing at its closed port.</summary>
        Public Sub StopServer()
            If Not Server.HasExited Then Server.Kill()
            Server.WaitForExit()
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            StopServer()
            RW_MineCraft指令生成器.My.MySettings.Default.Reload()
        End Sub
    End Class

    ''' <summary>Puts the browser stand-in first on PATH; returns the file it records addresses in.</summary>
    Public Function Browser() As String
        Dim log = Path.Combine(Path.GetTempPath(), "xdg-open-" & Guid.NewGuid().ToString() & ".log")
        Environment.SetEnvironmentVariable("XDG_OPEN_LOG", log)
        Environment.SetEnvironmentVariable("PATH", Path.Combine(Root, "bin") & ":" & Environment.GetEnvironmentVariable("PATH"))
        Return log
    End Function
End Module
