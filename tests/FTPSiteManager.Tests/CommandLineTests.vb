Public Class CommandLineTests
    ' The program started by a user with the command line of the README: a site upload.
    <Fact>
    Public Sub CommandLineStartsASiteUpload()
        Using server As New FtpServer()
            Dim site As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
            Directory.CreateDirectory(Path.Combine(site, "img"))
            File.WriteAllText(Path.Combine(site, "index.html"), "home")
            File.WriteAllText(Path.Combine(site, "img", "a.txt"), "a")
            MainWindow.SaveSettings({server.Connection("Site")})
            Dim program As Process = Process.Start(New ProcessStartInfo("mono", String.Format("""{0}"" -PathDir ""\""{1}\"""" -Date 2000/01/01 -Time 00:00:00", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "FTPSiteManager.exe"), site)) With {.UseShellExecute = False})
            Try
                Dim deadline As Date = Now.AddSeconds(60)
                For Each title As String In {"About FTP Site Manager", "Upload site"}
                    PressEnter(program.Id, title, deadline)
                Next
                Do Until File.Exists(Path.Combine(server.Root, "img", "a.txt")) Or Now > deadline
                    Threading.Thread.Sleep(200)
                Loop
                Threading.Thread.Sleep(500)
            Finally
                If Not program.HasExited Then program.Kill()
            End Try
            Assert.Equal("a", File.ReadAllText(Path.Combine(server.Root, "img", "a.txt")))
            Assert.Equal("home", File.ReadAllText(Path.Combine(server.Root, "index.html")))
        End Using
    End Sub

    ' Presses Enter in the window of this title, as a user does, until it goes away.
    Private Shared Sub PressEnter(ByVal pid As Integer, ByVal title As String, ByVal deadline As Date)
        Dim shown As Boolean = False
        Do While Now < deadline
            Dim tool As Process = Process.Start(New ProcessStartInfo("xdotool", "search --onlyvisible --pid " & pid & " --name ""^" & title & "$"" windowfocus key Return") With {.UseShellExecute = False})
            tool.WaitForExit()
            ' Enter closes a window on its press, and xdotool can fail before the release: a key
            ' left down would repeat into every later window.
            Process.Start(New ProcessStartInfo("xdotool", "keyup Return") With {.UseShellExecute = False}).WaitForExit()
            If shown And tool.ExitCode <> 0 Then Return
            shown = shown Or tool.ExitCode = 0
            Threading.Thread.Sleep(500)
        Loop
    End Sub
End Class
