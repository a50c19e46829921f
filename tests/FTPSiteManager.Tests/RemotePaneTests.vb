''' <summary>
''' Runs the remote pane against a live pyftpdlib server from FtpServer. The tests write files
''' straight into its Root and inspect that folder afterwards to see what the program did over FTP.
''' Each test saves its connections through MainWindow, connects the way a double-click or a menu
''' does, and calls FormMain's handlers by name on the UI thread. The handlers passed to Answering
''' answer the dialogs they recognise; the harness answers any others Yes or OK, or closes them.
''' lvwRemote lists the saved connections while disconnected and the remote folder while connected,
''' so its rows also show which state the form is in.
''' </summary>
Public Class RemotePaneTests
    <Fact>
    Public Sub ConnectsListsAndDisconnects()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            server.Write("page.htm", New String("x"c, 3000))
            server.Write("img/logo.txt", "l")
            File.SetLastWriteTime(Path.Combine(server.Root, "page.htm"), New Date(2020, 5, 6, 7, 8, 9))
            main.Connect()
            Assert.Equal({"img", "page.htm"}, main.Rows(main.Form.lvwRemote))
            Dim cells As String() = main.Cells(main.Form.lvwRemote, "page.htm")
            Assert.Equal("3 KB", cells(1))
            ' The listed date must match the file's write time to the second, in yyyy-MM-dd
            ' HH:mm:ss form.
            Assert.Equal("2020-05-06 07:08:09", cells(3))
            ' While connected, the status panel names the connection; after a disconnect it reads
            ' "Not connected".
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
                ' Row 1 holds the wrong-password entry: its failure text carries the FTP reply
                ' code 530, which refuses the login.
                main.Connect(1)
                Assert.Contains("530", Ui.Seen.Last())
                main.Connect(0)
                ' A .invalid name never resolves, so this connect fails before any FTP reply
                ' arrives.
                Assert.Contains("Could not connect", Ui.Seen.Last())
                Assert.Equal({"Bad host", "Bad password"}, main.Rows(main.Form.lvwRemote))
                ' After both failures the form is still on the connection list, not inside a
                ' folder.
                Assert.True(CBool(Ui.Field(main.Form, "m_atRootRemote")))
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub ConnectsByMenuOrPropertiesAndDisconnectsByMenuOrGoingUp()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            server.Write("page.htm", "p")
            main.SelectRows(main.Form.lvwRemote, "Site")
            main.Run("mnuConnectionConnect_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"page.htm"}, main.Rows(main.Form.lvwRemote))
            ' A second Connect while connected acts as a disconnect and brings back the connection
            ' list.
            main.Run("mnuConnectionConnect_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"Site"}, main.Rows(main.Form.lvwRemote))
            Dim web As String = Directory.CreateDirectory(Path.Combine(main.LocalRoot, "web")).FullName & Path.DirectorySeparatorChar
            main.SelectRows(main.Form.lvwRemote, "Site")
            ' Pressing Connect in the Properties dialog both connects and switches the local pane
            ' to the folder typed into txtLocalDir.
            main.Answering(Function(f)
                                   If Not TypeOf f Is FormConnection Then Return False
                                   CType(f, FormConnection).txtLocalDir.Text = web
                                   Return Ui.Click(f, "Connect")
                               End Function, "mnuConnectionProperties_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"page.htm"}, main.Rows(main.Form.lvwRemote))
            Assert.Equal(web, Ui.Run(Function() main.Form.LmSystemCombo1.CurrentDir))
            ' The program records the name of the connection it last used under "last".
            Assert.Equal("Site", GetSetting("DALSATIX FTP Site Manager", "Connections", "last", ""))
            ' Turning the option on directly makes going up from the remote root ask first.
            ' Answering No keeps the connection open.
            g_ftpConfig.confirmDisconnect = 1
            main.Answering(Function(f) Ui.Click(f, "No"), "butUpDirRemoteXP_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"page.htm"}, main.Rows(main.Form.lvwRemote))
            Ui.Seen.Clear()
            ' With no handler, the harness answers Yes, so the form disconnects and shows the list
            ' again.
            main.Run("butUpDirRemoteXP_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"Do you want to disconnect from the server?"}, Ui.Seen)
            Assert.Equal({"Site"}, main.Rows(main.Form.lvwRemote))
        End Using
    End Sub

    <Fact>
    Public Sub OpensLeavesChoosesTypesAndRefreshesRemoteFolders()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            server.Write("a/b/f.txt", "f")
            server.Write("c/g.txt", "g")
            main.Connect()
            main.SelectRows(main.Form.lvwRemote, "a")
            main.Run("lvwRemote_DoubleClick", main.Form.lvwRemote, EventArgs.Empty)
            Assert.Equal({"b"}, main.Rows(main.Form.lvwRemote))
            ' Remote folder paths are shown with both a leading and a trailing slash.
            Assert.Equal("/a/", Ui.Run(Function() main.Form.cboRemoteDir.Text))
            main.Run("butUpDirRemoteXP_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"a", "c"}, main.Rows(main.Form.lvwRemote))
            ' /a/ is now in the combo's history, and choosing it navigates there.
            Ui.Run(Sub() main.Form.cboRemoteDir.SelectedItem = "/a/")
            Assert.Equal({"b"}, main.Rows(main.Form.lvwRemote))
            ' TypeInto leaves dialogs that have no text box to the harness.
            main.Answering(Function(f) TypeInto(f, "/c"), "mnuRemoteGoto_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"g.txt"}, main.Rows(main.Form.lvwRemote))
            server.Write("c/h.txt", "h")
            ' h.txt was written after the listing, so it appears only once the pane is refreshed.
            main.Run("mnuRemoteRefresh_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"g.txt", "h.txt"}, main.Rows(main.Form.lvwRemote))
            Ui.Seen.Clear()
            main.Answering(Function(f) TypeInto(f, "/none"), "mnuRemoteGoto_Click", Nothing, EventArgs.Empty)
            ' A failed Goto reports the path it tried and keeps the previous folder and rows,
            ' which the next two asserts check.
            Assert.StartsWith("Could not open this folder. /none", Ui.Seen.Last())
            Assert.Equal("/c/", Ui.Run(Function() main.Form.cboRemoteDir.Text))
            Assert.Equal({"g.txt", "h.txt"}, main.Rows(main.Form.lvwRemote))
        End Using
    End Sub

    <Fact>
    Public Sub MakesAndRenamesARemoteFolder()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            server.Write("keep/x.txt", "x")
            main.Connect()
            ' Only the program starts an edit in place: a click on a row never does.
            Assert.False(Ui.Run(Function() main.Form.lvwRemote.LabelEdit))
            main.SelectRows(main.Form.lvwRemote, "keep")
            ' The new folder gets the default name "New Folder". AfterLabelEdit is then raised
            ' directly, with "site" as the label the user typed.
            main.Run("mnuRemoteMkdir_Click", Nothing, EventArgs.Empty)
            Assert.True(Directory.Exists(Path.Combine(server.Root, "New Folder")))
            Dim row As Integer = Ui.Run(Function() main.Form.lvwRemote.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = "New Folder").Index)
            main.Run("lvwRemote_AfterLabelEdit", main.Form.lvwRemote, New LabelEditEventArgs(row, "site"))
            Assert.False(Ui.Run(Function() main.Form.lvwRemote.LabelEdit))
            ' The rename took place on the server, and no "New Folder" is left behind.
            Assert.Equal({"keep", "site"}, Directory.GetDirectories(server.Root).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(d) d))
        End Using
    End Sub

    <Fact>
    Public Sub DeletesFilesAndAFolderTreeAfterConfirmation()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            For Each name As String In {"a.htm", "b.htm", "keep.htm", "tree/g.txt", "tree/sub/f.txt"}
                server.Write(name, name)
            Next
            main.Connect()
            ' A folder selected together with files is deleted with all its contents.
            main.SelectRows(main.Form.lvwRemote, "a.htm", "b.htm", "tree")
            Ui.Seen.Clear()
            main.Run("mnuRemoteDelete_Click", Nothing, EventArgs.Empty)
            ' A single confirmation covers the whole selection.
            Assert.Equal({"Do you want to delete the selected items?"}, Ui.Seen)
            Assert.Equal({"keep.htm"}, main.Rows(main.Form.lvwRemote))
            Assert.Equal({"keep.htm"}, Directory.GetFileSystemEntries(server.Root).Select(Function(d) Path.GetFileName(d)))
        End Using
    End Sub

    <Fact>
    Public Sub DeletesOnlyTheFilesOlderThanADate()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            ' WriteDated dates the "old" names 2020-06-01 and the rest 2022-06-01, which puts the
            ' 2021-01-01 cutoff between them.
            WriteDated(server, "old.htm", "new.htm", "dir/old.txt", "dir/new.txt")
            main.Connect()
            main.SelectRows(main.Form.lvwRemote, "old.htm", "new.htm", "dir")
            main.Answering(Function(f)
                                   If Not TypeOf f Is FormOlderThan Then Return False
                                   CType(f, FormOlderThan).dtDate.Value = New Date(2021, 1, 1)
                                   Return Ui.Click(f, "OK")
                               End Function, "mnuRemoteDeleteOlder_Click", Nothing, EventArgs.Empty)
            ' dir stays even though its old file is gone: only files are dated and removed,
            ' walking into the selected folders.
            Assert.Equal({"dir", "new.htm"}, main.Rows(main.Form.lvwRemote))
            Assert.Equal({"new.txt"}, Directory.GetFiles(Path.Combine(server.Root, "dir")).Select(Function(d) Path.GetFileName(d)))
        End Using
    End Sub

    <Fact>
    Public Sub CleansTheChosenConnectionsFolderOlderThanADateThenWhole()
        ' The second entry in the list, Site, is chosen. The status panel confirms the clean ran
        ' over that connection.
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Other"), server.Connection("Site"))
            WriteDated(server, "www/old.htm", "www/new.htm", "www/sub/old.txt", "old.htm")
            For Each byDate As Boolean In {True, False}
                main.Answering(Function(f)
                                       Dim d As FormCleanSite = TryCast(f, FormCleanSite)
                                       If d Is Nothing Then Return False
                                       d.cboConnections.SelectedIndex = 1
                                       d.txtDestDir.Text = "/www"
                                       d.radByDateTime.Checked = byDate
                                       d.radAllFiles.Checked = Not byDate
                                       d.dtDate.Value = New Date(2021, 1, 1)
                                       Return Ui.Click(d, "OK")
                                   End Function, "mnuCleanSite_Click", Nothing, EventArgs.Empty)
                ' After the dated pass, sub stays even though its only file was removed.
                Assert.Equal(If(byDate, {"new.htm", "sub"}, New String() {}), main.Rows(main.Form.lvwRemote))
                Assert.Contains("Site", Ui.Run(Function() main.Form.StatusBarPanel2.Text))
            Next
            ' /www itself and the root's old.htm survive both passes, so a clean reaches only the
            ' contents of the destination folder.
            Assert.Equal({"old.htm", "www"}, Directory.GetFileSystemEntries(server.Root).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(d) d))
        End Using
    End Sub

    <Fact>
    Public Sub ServerDroppingTheConnectionShowsItAndGoesBackToTheList()
        ' A refresh finds the drop itself; a one-second keep-alive finds it before Disconnect.
        For Each disconnect As Boolean In {False, True}
            Using server As New FtpServer()
                Dim site As FtpConnection = server.Connection("Site")
                If disconnect Then site.keepAlive = 1
                Using main As New MainWindow(site)
                    main.Connect()
                    ' Killing the server drops the connection without the program being told.
                    Dim process As Process = CType(Ui.Field(server, "m_process"), Process)
                    process.Kill()
                    process.WaitForExit()
                    ' The one-second keep-alive needs time to notice the drop before Disconnect is
                    ' pressed.
                    If disconnect Then Ui.WaitFor(Function() Not Ui.Field(main.Form.AxXceedFtp1, "m_client").IsConnected)
                    Ui.Seen.Clear()
                    main.Run(If(disconnect, "butDisconnectXP_Click", "mnuRemoteRefresh_Click"), Nothing, EventArgs.Empty)
                    Assert.Equal("The connection to the server was lost.", Ui.Seen(0))
                    ' The loss must be reported without a message that an operation is still in
                    ' progress.
                    Assert.DoesNotContain(ResMan.GetString("FtpOperationInProgess"), Ui.Seen)
                    Assert.Equal({"Site"}, main.Rows(main.Form.lvwRemote))
                    Assert.Equal("Not connected", Ui.Run(Function() main.Form.StatusBarPanel2.Text))
                End Using
            End Using
        Next
    End Sub

    <Fact>
    Public Sub AddsEditsAndRemovesConnectionsRefusingIncompleteOnes()
        ' This connection has no password, and it is still listed and saved.
        Using main As New MainWindow(New FtpConnection() With {.entryName = "Site", .hostName = "h", .port = 21, .username = "u"})
            Ui.Seen.Clear()
            main.Answering(Function(f)
                                   Dim c As FormConnection = TryCast(f, FormConnection)
                                   If c Is Nothing Then Return False
                                   ' The keep-alive box is checked but left empty, so the last OK
                                   ' in the loop fails on it even when every other field is valid.
                                   c.chkKeepAlive.Checked = True
                                   c.txtKeepAlive.Text = ""
                                   ' Each row breaks one field: an empty name, "SITE" (which
                                   ' clashes with "Site" despite the different case), an empty
                                   ' host, a non-numeric port, an empty user.
                                   For Each values As String() In {({"", "h", "21", "u"}), ({"SITE", "h", "21", "u"}), ({"New", "", "21", "u"}), ({"New", "h", "x", "u"}), ({"New", "h", "21", ""}), ({"New", "h", "21", "u"})}
                                       c.txtEntryName.Text = values(0)
                                       c.txtHost.Text = values(1)
                                       c.txtPort.Text = values(2)
                                       c.txtUsername.Text = values(3)
                                       Ui.Click(c, "OK")
                                   Next
                                   ' With "30" filled in, the entry is accepted and the dialog
                                   ' closes.
                                   c.txtKeepAlive.Text = "30"
                                   Return Ui.Click(c, "OK")
                               End Function, "mnuConnectionAdd_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"FormConnection", "Please enter a name for this connection.", "A connection with this name already exists.", "Please enter the host name of the FTP server.", "The port must be a number from 0 to 65535.", "Please enter a user name.", ResMan.GetString("InvalidKeepAlive")}, Ui.Seen)
            Assert.Equal({"New", "Site"}, main.Rows(main.Form.lvwRemote))
            main.SelectRows(main.Form.lvwRemote, "New")
            ' Enter on the focused Cancel button cancels.
            main.Answering(Function(f)
                                   Dim c As FormConnection = TryCast(f, FormConnection)
                                   If c Is Nothing Then Return False
                                   c.txtEntryName.Text = "Other"
                                   ' ProcessDialogKey returns True because the key was handled, so
                                   ' the harness leaves the form alone.
                                   c.ActiveControl = c.butCancel
                                   Return CBool(Ui.Invoke(c, "ProcessDialogKey", Keys.Enter))
                               End Function, "mnuConnectionProperties_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"New", "Site"}, main.Rows(main.Form.lvwRemote))
            main.Answering(Function(f)
                                   If Not TypeOf f Is FormConnection Then Return False
                                   CType(f, FormConnection).txtEntryName.Text = "Renamed"
                                   Return Ui.Click(f, "OK")
                               End Function, "mnuConnectionProperties_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"Renamed", "Site"}, main.Rows(main.Form.lvwRemote))
            main.SelectRows(main.Form.lvwRemote, "Site")
            main.Run("mnuConnectionRemove_Click", Nothing, EventArgs.Empty)
            Assert.Equal({"Renamed"}, main.Rows(main.Form.lvwRemote))
            ' Reloading from the settings shows that the rename and the keep-alive of 30 were
            ' saved. The Collection is 1-based.
            Ui.Run(Sub() LoadConnections())
            Assert.Equal("Renamed", CType(g_connections(1), FtpConnection).entryName)
            Assert.Equal(30, CInt(CType(g_connections(1), FtpConnection).keepAlive))
        End Using
    End Sub

    ' Answers an input box with text.
    Private Shared Function TypeInto(ByVal form As Form, ByVal text As String) As Boolean
        ' A dialog with no text box is left to the harness by returning False.
        Dim box As TextBox = Ui.Controls(form).OfType(Of TextBox)().FirstOrDefault()
        If box Is Nothing Then Return False
        box.Text = text
        Return Ui.Click(form, "OK")
    End Function

    ' Writes files named old... dated 2020 and others dated 2022.
    Private Shared Sub WriteDated(ByVal server As FtpServer, ParamArray names() As String)
        For Each name As String In names
            ' The date depends only on whether the file name starts with "old", so "dir/old.txt"
            ' counts as old.
            File.SetLastWriteTime(server.Write(name, name), New Date(If(Path.GetFileName(name).StartsWith("old"), 2020, 2022), 6, 1))
        Next
    End Sub
End Class
