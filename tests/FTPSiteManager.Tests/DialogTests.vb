''' <summary>
''' Drives the About, Register and Options dialogs by feeding them bad input first, then checks in
''' Ui.Seen which message each refused attempt raised, and in what order. Each test calls a menu
''' handler through MainWindow.Answering. The handler acts on the dialogs it knows and returns False
''' for the rest, so the harness answers those message boxes with OK and each error is recorded. The
''' Options test then reloads FtpConfig from the saved settings, so it checks what was persisted
''' rather than what the form holds.
''' </summary>
Public Class DialogTests
    <Fact>
    Public Sub RegisterRefusesAMissingNameAndAnySerial()
        Using main As New MainWindow()
            Ui.Seen.Clear()
            main.Answering(Function(form As Form) As Boolean
                               ' And, unlike AndAlso, evaluates both clicks. Register opens
                               ' FormRegister, which this same handler then answers, before OK
                               ' closes About.
                               If TypeOf form Is FormAbout Then Return Ui.Click(form, "Register") And Ui.Click(form, "OK")
                               If Not TypeOf form Is FormRegister Then Return False
                               Dim register As FormRegister = CType(form, FormRegister)
                               register.ButOK.PerformClick()
                               register.TextName.Text = "Tester"
                               ' The serial is refused even with a name present, which gives
                               ' RES_ERM_REGINVALIDSERIAL.
                               register.TextSERIALNO1.Text = "1234"
                               register.ButOK.PerformClick()
                               ' No serial is accepted, so the form must be closed here. Returning
                               ' True keeps the harness from acting on it again.
                               register.Close()
                               Return True
                           End Function, "mnuHelpAbout_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"FormAbout", "FormRegister", ResMan.GetString("RES_ERM_REGNONAME"), ResMan.GetString("RES_ERM_REGINVALIDSERIAL")}, Ui.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub OptionsRefuseAnIncompleteFirewallAndKeepWhatIsSaved()
        Using main As New MainWindow()
            Ui.Seen.Clear()
            main.Answering(Function(form As Form) As Boolean
                               ' Message boxes are left to the harness so that each refusal is
                               ' recorded and FormConfig stays open for the next attempt.
                               If Ui.MessageText(form) IsNot Nothing Then Return False
                               If Not TypeOf form Is FormConfig Then
                                   ' The dialog that butAdd opens takes the new extension in its
                                   ' first text box.
                                   Ui.Controls(form).OfType(Of TextBox)().First().Text = "php"
                                   Return Ui.Click(form, "OK")
                               End If
                               Dim config As FormConfig = CType(form, FormConfig)
                               config.radText.Checked = True
                               config.butAdd.PerformClick()
                               ' Removing "asp" and adding "php" should leave the saved list as
                               ' html, htm, txt, php, with the new entry appended last.
                               config.lbTextExtensions.SelectedItem = "asp"
                               config.butRemove.PerformClick()
                               ' Firewall type 2 with an empty address should raise
                               ' FirewallEmptyError.
                               config.cboTypeFirewall.SelectedIndex = 2
                               config.butOK.PerformClick()
                               config.txtFirewallAddress.Text = "proxy.example"
                               ' A port of 99999 is out of range and raises FirewallPortError. The
                               ' next OK, with port 1080, fails only on the empty username.
                               config.txtFirewallPort.Text = "99999"
                               config.butOK.PerformClick()
                               config.txtFirewallPort.Text = "1080"
                               config.butOK.PerformClick()
                               config.txtUsername.Text = "fw"
                               config.txtPassword.Text = "fw secret"
                               config.chkConfirmDisconnect.Checked = True
                               config.radOpenExecute.Checked = True
                               ' An empty size raises MaxFileSizeError. After that, 2048 passes
                               ' and the form closes itself, so the handler just returns True.
                               config.txtMaxFileSize.Text = ""
                               config.butOK.PerformClick()
                               config.txtMaxFileSize.Text = "2048"
                               config.butOK.PerformClick()
                               Return True
                           End Function, "mnuToolsOptions_Click", Nothing, EventArgs.Empty)
            ' Only the position of the add dialog is checked, so its type name is taken from Seen
            ' itself.
            Assert.Equal({"FormConfig", Ui.Seen(1), ResMan.GetString("FirewallEmptyError"), ResMan.GetString("FirewallPortError"), ResMan.GetString("FirewallUsernameEmpty"), ResMan.GetString("MaxFileSizeError")}, Ui.Seen)
            ' A fresh FtpConfig read back from the settings proves the values were saved, not just
            ' held in memory.
            Dim saved As New FtpConfig()
            saved.Load()
            Assert.Equal(1, CInt(saved.defTransferMode))
            Assert.Equal({"html", "htm", "txt", "php"}, saved.colTextExt.Cast(Of String)())
            Assert.Equal(2, CInt(saved.firewallType))
            Assert.Equal({"proxy.example", "1080", "fw", "fw secret"}, {saved.firewallAddress, CStr(saved.firewallPort), saved.firewallUsername, saved.firewallPassword})
            Assert.Equal(1, saved.confirmDisconnect)
            Assert.Equal(1, saved.openOnLocalDblClick)
            Assert.Equal(2048, saved.warningFileSize)
        End Using
    End Sub
End Class
