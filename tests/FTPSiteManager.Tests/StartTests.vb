<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests
    <Fact>
    Public Sub StartsInTrialWithAboutThenListsBothPanes()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            Assert.Equal("FormAbout", Ui.Seen(0))
            Assert.True(Ui.Run(Function() main.Form.Visible))
            Assert.Equal({"Site"}, main.Rows(main.Form.lvwRemote))
        End Using
    End Sub
End Class
