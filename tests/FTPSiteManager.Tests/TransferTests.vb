Imports System.Threading

Public Class TransferTests
    ''' <summary>
    ''' The generator is unseeded, so file contents differ between runs; every check therefore
    ''' compares against the local files rather than fixed bytes.
    ''' </summary>
    Private Shared ReadOnly s_random As New Random()

    ' Writes random bytes to each path under root.
    Private Shared Sub Fill(ByVal root As String, ParamArray names() As String)
        For Each name As String In names
            ' The bound is inclusive, so each file holds 1001 to 51000 bytes: Next(50000) gives 0
            ' to 49999, plus 1000, plus one for the array's extra slot.
            Dim data(1000 + s_random.Next(50000)) As Byte
            s_random.NextBytes(data)
            ' Parent folders are created first so that nested names such as tree/sub/y.bin can be
            ' written.
            Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(root, name)))
            File.WriteAllBytes(Path.Combine(root, name), data)
        Next
    End Sub

    ''' <summary>
    ''' Compares whole contents for each relative name under the two roots; if a file is missing,
    ''' ReadAllBytes throws and the test fails.
    ''' </summary>
    Private Shared Sub AssertSame(ByVal expected As String, ByVal actual As String, ParamArray names() As String)
        For Each name As String In names
            Assert.Equal(File.ReadAllBytes(Path.Combine(expected, name)), File.ReadAllBytes(Path.Combine(actual, name)))
        Next
    End Sub

    Private Shared Function Folder(ByVal main As MainWindow, ByVal name As String) As String
        ' The trailing separator matches LocalRoot, which the tests join with file names by plain
        ' concatenation.
        Folder = Path.Combine(main.LocalRoot, name) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(Folder)
        ' Pointing the local folder combo here makes this folder the one the local pane shows, and
        ' the download checks expect transfers to land in it.
        Ui.Run(Sub() main.Form.LmSystemCombo1.CurrentDir = Folder)
    End Function

    ' The rows of a transfer log, as "file: error".
    Private Shared Function LogRows(ByVal log As FormTransferLog) As String()
        ' Subitem 1 holds the error text, so a row reads like "page.bin: Code: 550 Message: Is a
        ' directory."
        Return log.lvwLog.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text & ": " & i.SubItems(1).Text).ToArray()
    End Function

    Private Shared Function Drag(ByVal format As String, ByVal data As Object) As DragEventArgs
        ' Copy is both the allowed and the current effect, with no key state and zero coordinates,
        ' since the drop handlers are called directly.
        Return New DragEventArgs(New DataObject(format, data), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
    End Function

    <Fact>
    Public Sub UploadsAndDownloadsFilesAndTreesByteForByte()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            Dim names As String() = {"a.bin", "b.jpg", "c.zip", "tree/x.bin", "tree/sub/y.bin"}
            Fill(main.LocalRoot, names)
            ' The text file is written with CRLF endings and is expected on the server with LF, so
            ' it goes in a converting mode while the binary files must match byte for byte.
            File.WriteAllText(main.LocalRoot & "note.txt", "one" & vbCrLf & "two" & vbCrLf)
            main.Run("RefreshLocalFiles")
            main.Connect()
            ' Selecting the tree folder uploads its whole subtree, including tree/sub/y.bin.
            main.SelectRows(main.Form.lvwLocal, "a.bin", "b.jpg", "c.zip", "tree", "note.txt")
            main.Run("mnuLocalUpload_Click", Nothing, EventArgs.Empty)
            AssertSame(main.LocalRoot, server.Root, names)
            Assert.Equal("one" & vbLf & "two" & vbLf, File.ReadAllText(Path.Combine(server.Root, "note.txt")))
            Dim rows As String() = {"a.bin", "b.jpg", "c.zip", "note.txt", "tree"}
            ' After the upload the remote pane lists exactly the five top-level entries.
            Assert.Equal(rows, main.Rows(main.Form.lvwRemote))
            Dim other As String = Folder(main, "other")
            main.SelectRows(main.Form.lvwRemote, rows)
            main.Run("mnuRemoteDownload_Click", Nothing, EventArgs.Empty)
            ' The downloads are compared with the original local files, so note.txt must come back
            ' with its CRLF endings.
            AssertSame(main.LocalRoot, other, names.Concat({"note.txt"}).ToArray())
            ' The local pane now shows the other folder, which holds the same five entries.
            Assert.Equal(rows, main.Rows(main.Form.lvwLocal))
            Dim progress As FormProgress = CType(Ui.Field(main.Form, "m_frmProgress"), FormProgress)
            ' Progress is read from the form's private progress window after the download, and
            ' only the last word of the bytes label, the percentage, is compared.
            Assert.Equal({"8 / 8", "(100%)"}, Ui.Run(Function() {progress.lblAllFiles.Text, progress.lblAllBytes.Text.Split(" "c).Last()}))
        End Using
    End Sub

    <Fact>
    Public Sub AnExistingFileIsSkippedReplacedOrReplacedForAll()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            Dim names As String() = {"a.bin", "b.bin", "c.bin", "d.bin"}
            ' Every name exists on both sides with different text, so each upload meets an
            ' existing remote file.
            For Each name As String In names
                server.Write(name, "old")
                File.WriteAllText(main.LocalRoot & name, "new")
            Next
            main.Run("RefreshLocalFiles")
            main.Connect()
            main.SelectRows(main.Form.lvwLocal, names)
            Dim asked As Integer = 0
            Ui.Seen.Clear()
            ' Ui.Run with a handler answers the dialogs shown while the upload runs; forms other
            ' than the replace prompt are declined.
            Ui.Run(Sub() Ui.Invoke(main.Form, "mnuLocalUpload_Click", Nothing, EventArgs.Empty),
                   Function(f)
                       Dim d As FormReplace = TryCast(f, FormReplace)
                       If d Is Nothing Then Return False
                       asked += 1
                       ' Choose is 1-based: the first prompt skips a.bin, the second overwrites
                       ' b.bin, and the third chooses overwrite-all for c.bin.
                       CType(Choose(asked, d.butSkip, d.butOverwrite, d.butOverwriteAll), Button).PerformClick()
                       Return True
                   End Function)
            Assert.Equal({"old", "new", "new", "new"}, names.Select(Function(n) File.ReadAllText(Path.Combine(server.Root, n))).ToArray())
            ' There are only three prompts, because after overwrite-all d.bin is replaced without
            ' asking.
            Assert.Equal({"FormReplace", "FormReplace", "FormReplace"}, Ui.Seen)
        End Using
    End Sub

    <Fact>
    Public Sub AbortStopsALargeTransferAndTheRestOfTheBatch()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            ' The zero-filled file holds 30,000,001 bytes, so it is still transferring when the
            ' 1,000,000-byte abort threshold is passed.
            File.WriteAllBytes(main.LocalRoot & "big.bin", New Byte(30000000) {})
            Fill(main.LocalRoot, "next.bin")
            ' The remote folder gives the remote pane a row to select, so that the rename menu
            ' state can be sampled during the transfer.
            Directory.CreateDirectory(Path.Combine(server.Root, "dir"))
            main.Run("RefreshLocalFiles")
            main.Connect()
            main.SelectRows(main.Form.lvwRemote, "dir")
            main.SelectRows(main.Form.lvwLocal, "big.bin", "next.bin")
            ' Mono leaves the mouse captured by the clicked button while its handler runs.
            Ui.Run(Sub() main.Form.butLocalUploadXP.Capture = True)
            Dim renameOffered As Boolean = True
            ' On each status event this records whether rename is enabled, then aborts past a
            ' million bytes, but only once the capture set above has been released.
            AddHandler main.Form.AxXceedFtp1.FileTransferStatus, Sub(s, e)
                                                                      renameOffered = main.Form.mnuRemoteRename.Enabled
                                                                      If e.lBytesTransferred > 1000000 AndAlso Not main.Form.butLocalUploadXP.Capture Then main.Form.AbortFtpOperation(False)
                                                                  End Sub
            Ui.Seen.Clear()
            main.Run("mnuLocalUpload_Click", Nothing, EventArgs.Empty)
            ' The server copy is shorter than the local file, and next.bin never starts, because
            ' the abort ends the whole batch.
            Assert.True(New FileInfo(Path.Combine(server.Root, "big.bin")).Length < 30000000)
            Assert.False(File.Exists(Path.Combine(server.Root, "next.bin")))
            ' Aborting shows no dialog.
            Assert.Empty(Ui.Seen)
            ' The selected remote folder can't be renamed while the transfer runs.
            Assert.False(renameOffered)
            ' The partial big.bin stays in the remote listing next to dir.
            Assert.Equal({"big.bin", "dir"}, main.Rows(main.Form.lvwRemote))
        End Using
    End Sub

    <Fact>
    Public Sub UploadsAWholeSiteOrOnlyTheFilesChangedSinceADate()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            ' This start page is what the whole-site upload looks for in each folder.
            CType(g_connections(1), FtpConnection).startPage = "index.html"
            Dim local As String = Path.Combine(main.LocalRoot, "site")
            Dim names As String() = {"new.bin", "old.bin", "sub/new.bin", "sub/old.bin", "sub/index.html", "other/x.bin"}
            Fill(local, names)
            ' A text page goes in text mode, which may change random bytes: it gets plain text.
            File.WriteAllText(Path.Combine(local, "sub/index.html"), "<p>start</p>")
            For Each name As String In names
                ' Names ending in new.bin get a write time of 12:30 and the rest 11:30, either
                ' side of the 12:00 cutoff set in the dialog.
                File.SetLastWriteTime(Path.Combine(local, name), If(name.EndsWith("new.bin"), New Date(2023, 6, 1, 12, 30, 0), New Date(2023, 6, 1, 11, 30, 0)))
            Next
            ' The same tree is uploaded twice: every file to /all, then by date to /changed.
            For Each dest As String In {"all", "changed"}
                Directory.CreateDirectory(Path.Combine(server.Root, dest))
                Ui.Run(Sub() Ui.Invoke(main.Form, "mnuUploadSite_Click", Nothing, EventArgs.Empty),
                       Function(f)
                           Dim d As FormUploadSite = TryCast(f, FormUploadSite)
                           If d Is Nothing Then Return False
                           d.cboConnections.SelectedIndex = 0
                           d.txtSourceDir.Text = local
                           d.txtDestDir.Text = "/" & dest
                           d.radAllFiles.Checked = dest = "all"
                           d.radByDateTime.Checked = dest <> "all"
                           d.dtDate.Value = New Date(2023, 6, 1)
                           ' The time picker carries a different year, yet only two files pass the
                           ' cutoff, so the date comes from dtDate and only the time of day from
                           ' dtTime.
                           d.dtTime.Value = New Date(2000, 1, 1, 12, 0, 0)
                           Return Ui.Click(d, "OK")
                       End Function)
                ' Each site upload ends with a completion message, which is the last one shown.
                Assert.Equal("The site upload is complete.", Ui.Seen.Last())
            Next
            ' Only the whole site is checked for the start page: the root and "other" lack it.
            Assert.Single(Ui.Seen, ResMan.GetString("StartPageMissing") & " index.html" & vbCrLf & "/" & vbCrLf & "other")
            AssertSame(local, Path.Combine(server.Root, "all"), names)
            ' Only the two 12:30 files reach changed; the 11:30 files, including index.html, are
            ' left out.
            AssertSame(local, Path.Combine(server.Root, "changed"), "new.bin", "sub/new.bin")
            Assert.Equal(2, Directory.GetFiles(Path.Combine(server.Root, "changed"), "*", SearchOption.AllDirectories).Length)
        End Using
    End Sub

    <Fact>
    Public Sub ARefusedFileLandsInTheLogAndRetrySendsIt()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            Fill(main.LocalRoot, "ok.bin", "page.bin")
            Dim blocker As String = Path.Combine(server.Root, "page.bin")
            ' A folder with the same name as the file makes the server refuse page.bin with code
            ' 550.
            Directory.CreateDirectory(blocker)
            main.Run("RefreshLocalFiles")
            main.Connect()
            main.SelectRows(main.Form.lvwLocal, "ok.bin", "page.bin")
            Dim logged As String() = Nothing
            Ui.Run(Sub() Ui.Invoke(main.Form, "mnuLocalUpload_Click", Nothing, EventArgs.Empty),
                   Function(f)
                       ' If a replace prompt appears, Replace all is chosen, so the refusal comes
                       ' from the server.
                       If TypeOf f Is FormReplace Then Return Ui.Click(f, "Replace all")
                       If Not TypeOf f Is FormTransferLog Then Return False
                       logged = LogRows(CType(f, FormTransferLog))
                       ' The blocking folder is removed before the retry, so the retried upload
                       ' succeeds, as the byte comparison confirms.
                       Directory.Delete(blocker)
                       Return Ui.Click(f, "Retry all")
                   End Function)
            Assert.Equal({"page.bin: Code: 550 Message: Is a directory."}, logged)
            AssertSame(main.LocalRoot, server.Root, "ok.bin", "page.bin")
        End Using
    End Sub

    <Fact>
    Public Sub AFileOverTheWarningSizeIsAskedForAndLeftOutOnNo()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            ' The files hold 3000 and 500 bytes; with the warning size at 1, only the first is
            ' asked about, and it is shown as 3 KB.
            File.WriteAllBytes(main.LocalRoot & "big.bin", New Byte(2999) {})
            File.WriteAllBytes(main.LocalRoot & "small.bin", New Byte(499) {})
            main.Run("RefreshLocalFiles")
            main.Connect()
            g_ftpConfig.warningFileSize = 1
            Dim asked As String = "big.bin (3 KB)" & vbCrLf & ResMan.GetString("LargeFileWarning")
            Dim say As DialogResult
            ' Any message box gets the current value of say; replace prompts are answered with
            ' Replace all, which matters on the second pass, when small.bin already exists.
            Dim answer As Func(Of Form, Boolean) = Function(f)
                                                       If TypeOf f Is FormReplace Then Return Ui.Click(f, "Replace all")
                                                       If Ui.MessageText(f) Is Nothing Then Return False
                                                       f.DialogResult = say
                                                       Return True
                                                   End Function
            Dim names As Func(Of String, String()) = Function(folder) Directory.GetFiles(folder).Select(Function(f) Path.GetFileName(f)).ToArray()
            ' The loop reuses say, which the answer function captures, so the first pass answers
            ' No and leaves big.bin out, and the second answers Yes and sends it.
            For Each say In {DialogResult.No, DialogResult.Yes}
                main.SelectRows(main.Form.lvwLocal, "big.bin", "small.bin")
                Ui.Seen.Clear()
                main.Answering(answer, "mnuLocalUpload_Click", Nothing, EventArgs.Empty)
                Assert.Equal(asked, Ui.Seen.First())
                ' Names are sorted so the result doesn't depend on directory order.
                Assert.Equal(If(say = DialogResult.No, {"small.bin"}, {"big.bin", "small.bin"}), names(server.Root).OrderBy(Function(n) n))
            Next
            ' Downloads go into back, which the local pane now shows.
            Dim back As String = Folder(main, "back")
            say = DialogResult.No
            main.SelectRows(main.Form.lvwRemote, "big.bin", "small.bin")
            Ui.Seen.Clear()
            main.Answering(answer, "mnuRemoteDownload_Click", Nothing, EventArgs.Empty)
            ' The download asks only about big.bin, and answering No leaves just small.bin in
            ' back.
            Assert.Equal({asked}, Ui.Seen)
            Assert.Equal({"small.bin"}, names(back))
        End Using
    End Sub

    <Fact>
    Public Sub DragAndDropUploadsAndDownloads()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            Dim outside As String = Path.Combine(main.LocalRoot, "outside")
            Fill(outside, "dropped.bin", "folder/inner.bin")
            Fill(main.LocalRoot, "local.bin")
            main.Run("RefreshLocalFiles")
            main.Connect()
            main.SelectRows(main.Form.lvwLocal, "local.bin")
            ' Two drops on the remote pane: a file list naming a file and a folder, then a text
            ' drop that uploads the local selection, local.bin.
            For Each e As DragEventArgs In {Drag(DataFormats.FileDrop, {Path.Combine(outside, "dropped.bin"), Path.Combine(outside, "folder")}), Drag(DataFormats.Text, "DALSATIX.UPLOAD")}
                main.Run("lvwRemote_DragDrop", main.Form.lvwRemote, e)
                ' The drop finishes through a timer, so the test waits until the timer has stopped
                ' and no FTP operation is counted as running.
                Ui.WaitFor(Function() Ui.Run(Function() Not main.Form.TimerRemoteDrop.Enabled AndAlso g_ftpOperationInProgress = 0))
            Next
            AssertSame(outside, server.Root, "dropped.bin", "folder/inner.bin")
            AssertSame(main.LocalRoot, server.Root, "local.bin")
            Dim back As String = Folder(main, "back")
            main.SelectRows(main.Form.lvwRemote, "dropped.bin", "folder")
            ' A text drop on the local pane downloads the remote selection, including the folder's
            ' contents, into back.
            main.Run("lvwLocal_DragDrop", main.Form.lvwLocal, Drag(DataFormats.Text, "DALSATIX.DOWNLOAD"))
            AssertSame(outside, back, "dropped.bin", "folder/inner.bin")
        End Using
    End Sub

    <Fact>
    Public Sub OpeningALocalOrRemoteFileStartsItsProgram()
        Using server As New FtpServer(), main As New MainWindow(server.Connection("Site"))
            Dim record As String = main.LocalRoot & "opened"
            ' The script named xdg-open appends each argument it receives to the record file, so
            ' the test can see what was opened.
            Dim opener As String = Path.Combine(main.LocalRoot, "bin", "xdg-open")
            Directory.CreateDirectory(Path.GetDirectoryName(opener))
            File.WriteAllText(opener, "#!/bin/sh" & vbLf & "echo ""$1"" >> """ & record & """" & vbLf)
            ' The script needs the execute bit to be run by name.
            Process.Start("chmod", "+x """ & opener & """").WaitForExit()
            Dim oldPath As String = Environment.GetEnvironmentVariable("PATH")
            ' Prepending the folder puts the script ahead of any system opener; Finally restores
            ' the old PATH.
            Environment.SetEnvironmentVariable("PATH", Path.GetDirectoryName(opener) & Path.PathSeparator & oldPath)
            Try
                server.Write("remote.htm", "<p>remote</p>")
                server.Write("removed.htm", "")
                File.WriteAllText(main.LocalRoot & "local.htm", "<p>local</p>")
                main.Run("RefreshLocalFiles")
                main.Connect()
                main.SelectRows(main.Form.lvwLocal, "local.htm")
                main.Run("butLocalExecuteXP_Click", Nothing, EventArgs.Empty)
                ' The remote file is opened from its menu, on the row that the listing selected.
                main.Run("mnuRemoteFiles_Popup", Nothing, EventArgs.Empty)
                ' Index plus one picks the menu item directly after Open.
                Ui.Run(Sub() main.Form.mnuRemoteFiles.MenuItems(main.Form.mnuRemoteOpen.Index + 1).PerformClick())
                ' Launching is asynchronous, so the test waits for both lines: the local path and
                ' the remote file's downloaded copy.
                Ui.WaitFor(Function() File.Exists(record) AndAlso File.ReadAllLines(record).Length = 2)
                ' A file deleted since the listing: the refusal is logged and nothing is opened.
                File.Delete(Path.Combine(server.Root, "removed.htm"))
                main.SelectRows(main.Form.lvwRemote, "removed.htm")
                Dim log As String() = Nothing
                main.Answering(Function(f)
                                   If TypeOf f Is FormTransferLog Then log = LogRows(CType(f, FormTransferLog))
                                   Return False
                               End Function, "butRemoteExecuteXP_Click", Nothing, EventArgs.Empty)
                Assert.Equal({"removed.htm: Code: 550 Message: No such file or directory."}, log)
                ' The pause lets any late launch write its line, so the count of two below shows
                ' nothing was opened for removed.htm.
                Thread.Sleep(1000)
            Finally
                Environment.SetEnvironmentVariable("PATH", oldPath)
            End Try
            Dim opened As String() = File.ReadAllLines(record)
            Assert.Equal(2, opened.Length)
            Assert.Equal(main.LocalRoot & "local.htm", opened(0))
            ' The remote file is opened from a downloaded copy, whose folder is deleted
            ' afterwards.
            Assert.Equal("<p>remote</p>", File.ReadAllText(opened(1)))
            Assert.EndsWith("remote.htm", opened(1))
            Directory.Delete(Path.GetDirectoryName(opened(1)), True)
        End Using
    End Sub
End Class
