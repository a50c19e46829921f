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
                For Each title As String In {"About FTP Site Manager", "Upload site"}
                    Xdotool("search --sync --onlyvisible --name ""^" & title & "$"" windowfocus --sync key Return")
                Next
                Dim deadline As Date = Now.AddSeconds(60)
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

    Private Shared Sub Xdotool(ByVal args As String)
        Dim tool As Process = Process.Start(New ProcessStartInfo("xdotool", args) With {.UseShellExecute = False})
        Assert.True(tool.WaitForExit(30000))
    End Sub
End Class
