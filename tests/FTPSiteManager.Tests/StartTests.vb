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

    <Fact>
    Public Sub StartsWithoutConnectionsByAddingOneAndStaysUsable()
        ' The handler fills in and accepts the connection dialog that opens when no connection
        ' exists, and returns False for every other form, so the about form is seen but not
        ' answered.
        MainWindow.Handler = Function(form As Form) As Boolean
                                 If Not TypeOf form Is FormConnection Then Return False
                                 Dim dialog As FormConnection = CType(form, FormConnection)
                                 dialog.txtEntryName.Text = "New site"
                                 dialog.txtHost.Text = "127.0.0.1"
                                 dialog.txtUsername.Text = "user"
                                 Return Ui.Click(form, "OK")
                             End Function
        Using main As New MainWindow()
            ' With no saved connection, the connection dialog follows the about form, and the
            ' entry accepted there becomes the only remote row.
            Assert.Equal({"FormAbout", "FormConnection"}, Ui.Seen)
            Assert.Equal({"New site"}, main.Rows(main.Form.lvwRemote))
            Assert.True(Ui.Run(Function() main.Form.Enabled And main.Form.lvwRemote.Enabled))
        End Using
    End Sub
End Class
