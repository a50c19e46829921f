Public Class RemotePaneTests
    <Fact>
    Public Sub ConnectsListsAndDisconnects()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            server.Write("page.htm", New String("x"c, 3000))
            server.Write("img/logo.txt", "l")
            File.SetLastWriteTime(Path.Combine(server.Root, "page.htm"), New Date(2020, 5, 6, 7, 8, 9))
            main.Connect()
            Assert.Equal({"img", "page.htm"}, main.Rows(main.Form.lvwRemote))
            Dim cells As String() = Ui.Run(Function() main.Form.lvwRemote.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "page.htm").SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray())
            Assert.Equal("3 KB", cells(1))
            Assert.Equal("2020-05-06 07:08:09", cells(3))
            Assert.Contains("Site", Ui.Run(Function() main.Form.StatusBarPanel2.Text))
            Assert.Equal("/", Ui.Run(Function() main.Form.cboRemoteDir.Text))
            main.Run("butDisconnectXP_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"Site"}, main.Rows(main.Form.lvwRemote))
            Assert.Equal("Not connected", Ui.Run(Function() main.Form.StatusBarPanel2.Text))
        End Using
    End Sub

    <Fact>
    Public Sub WrongPasswordOrHostShowsTheFailureAndKeepsTheList()
        Using server As New FtpServer()
            Dim badPassword As FtpConnection = server.Connection("Bad password")
            badPassword.password = "wrong"
            Dim badHost As FtpConnection = server.Connection("Bad host")
            badHost.hostName = "no-such-host.invalid"
            Using main As New MainWindow(badPassword, badHost)
                main.Connect(1)
                Assert.Contains("530", Ui.Seen.Last())
                main.Connect(0)
                Assert.Contains("Could not connect", Ui.Seen.Last())
                Assert.Equal({"Bad host", "Bad password"}, main.Rows(main.Form.lvwRemote))
                Assert.True(CBool(Ui.Field(main.Form, "m_atRootRemote")))
            End Using
        End Using
    End Sub
End Class
