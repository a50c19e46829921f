Option Strict Off
Option Explicit On

Imports System.IO
Imports XceedFtpLib

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region " Remote pane "
    ''' <summary>
    ''' Connects to an entry and shows its remote folder. mustEnterFolder (site upload and site
    ''' cleaning, whose dialog names the folder) fails the connection when that folder can't be
    ''' entered, so the dialog comes back; otherwise the login folder is kept. refresh lists it.
    ''' </summary>
    Private Function EstablishConnection(ByVal connection As FtpConnection, ByVal mustEnterFolder As Boolean, ByVal refresh As Boolean) As Boolean
        ' Copied into a local variable so the trailing separator added further down never changes
        ' the stored entry.
        Dim localDir As String = connection.localDir
        Try
            ' Stays True until Finally, so other handlers, such as the form's Closing handler, can
            ' see that an FTP call is under way.
            FtpOperationInProgress = True
            LogFtpOperation(ResMan.GetString("Connecting") & " " & connection.hostName)
            AxXceedFtp1.ServerAddress = connection.hostName
            AxXceedFtp1.ServerPort = connection.port
            AxXceedFtp1.UserName = connection.username
            AxXceedFtp1.Password = connection.password
            AxXceedFtp1.PassiveTransfer = connection.passiveMode <> 0
            AxXceedFtp1.KeepAliveInterval = connection.keepAlive
            ' Firewall type defaults to none and takes the global setting only when the entry
            ' enables a firewall; address, port and credentials always come from the global
            ' configuration.
            AxXceedFtp1.FirewallType = EXFFirewallType.XFT_NONE
            If connection.useFirewall <> 0 Then AxXceedFtp1.FirewallType = g_ftpConfig.firewallType
            AxXceedFtp1.FirewallAddress = g_ftpConfig.firewallAddress
            AxXceedFtp1.FirewallPort = g_ftpConfig.firewallPort
            AxXceedFtp1.FirewallUserName = g_ftpConfig.firewallUsername
            AxXceedFtp1.FirewallPassword = g_ftpConfig.firewallPassword
            AxXceedFtp1.Connect()
            Try
                ' An empty remote folder keeps the folder the server logged in to.
                If connection.remoteDir <> "" Then AxXceedFtp1.ChangeCurrentFolder(connection.remoteDir)
            Catch ex As Exception
                ' Rethrowing reaches the outer Catch, which shows ConnectFailed and returns False
                ' before any connection state below is set.
                If mustEnterFolder Then
                    AxXceedFtp1.Disconnect()
                    Throw
                End If
                MsgBox(ResMan.GetString("ChrDirFailed") & " " & connection.remoteDir & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
            End Try
            ' AttemptRemoteDirChange returns to this folder when a later change fails.
            m_lastGoodRemoteDir = AxXceedFtp1.CurrentFolder
        Catch ex As Exception
            ' Err.Number is passed along with the message so TranslateXceedMsg can use it.
            MsgBox(ResMan.GetString("ConnectFailed") & vbCrLf & vbCrLf & ResMan.GetString("ServerMsg") & vbCrLf & TranslateXceedMsg(ex.Message, Err.Number), MsgBoxStyle.Critical)
            Return False
        Finally
            FtpOperationInProgress = False
        End Try

        ' Connection state is set only after Connect and the folder step have succeeded.
        m_currentCon = connection
        ' False makes RefreshRemoteFiles list the remote folder instead of the connection entries.
        m_atRootRemote = False
        panRemoteToolbar.Visible = True
        butRemoteAbortXP.Visible = True
        panConnectionToolbar.Visible = False
        lvwRemote.ContextMenu = mnuRemoteFiles
        ' Cleared so PushRemoteDir builds this site's folder history from scratch.
        cboRemoteDir.Items.Clear()
        StatusBarPanel2.Text = ResMan.GetString("ConnectedTo") & " " & connection.entryName
        If localDir <> "" Then
            ' A missing separator is appended, e.g. "C:\site" becomes "C:\site\".
            If Not localDir.EndsWith(Path.DirectorySeparatorChar) Then localDir &= Path.DirectorySeparatorChar
            Try
                ' A local folder that can't be opened only warns; the connection still counts as
                ' made.
                LmSystemCombo1.CurrentDir = localDir
            Catch
                MsgBox(ResMan.GetString("ChrDirFailed") & " " & localDir, MsgBoxStyle.Exclamation)
            End Try
        End If
        ' The entry name is stored under the "last" setting of "Connections".
        SaveSetting("DALSATIX FTP Site Manager", "Connections", "last", connection.entryName)
        If refresh Then mnuRemoteRefresh_Click(Nothing, Nothing)
        CheckControlContext()
        Return True
    End Function

    ''' <summary>
    ''' At the root the list shows the connections, row i being connection i + 1; connected, it
    ''' shows the current remote folder.
    ''' </summary>
    Private Sub RefreshRemoteFiles()
        ' At the root this lists connections; otherwise it lists the files GetRemoteFiles leaves
        ' in colRemoteFiles.
        Dim i As Integer
        Dim de As DirEntry
        Dim lvwItem As ListViewItem
        Dim displayName As String

        ' The image list is filled on first use.
        If imgIconsSmall.Images.Count = 0 Then
            InitBitmaps()
        End If
        lvwRemote.Items.Clear()
        If m_atRootRemote Then
            ' g_connections is 1-based, so list row 0 holds item 1.
            For i = 1 To g_connections.Count
                lvwRemote.Items.Add(CType(g_connections.Item(i), FtpConnection).entryName, IMAGE_INDEXES.IMG_CONNECTION)
            Next
            Return
        End If

        GetRemoteFiles("", False)
        For Each de In colRemoteFiles
            ' Each row's Tag keeps its DirEntry, which delete and download read back by selected
            ' index.
            lvwItem = lvwRemote.Items.Add(de.filename, GetImageIndex(de, displayName, True))
            If de.dType = DirEntryType.DET_DIRECTORY Then
                ' Folders get an empty size column and the FileFolder type text.
                lvwItem.SubItems.AddRange(New String() {"", ResMan.GetString("FileFolder"), de.sDate})
            Else
                lvwItem.SubItems.AddRange(New String() {FormatSize(de.lSize), GetFileType(de.filename), de.sDate})
            End If
            lvwItem.Tag = de
        Next
        ' Assigning a sorter makes the ListView sort once; clearing it at once stops later added
        ' items from being re-sorted.
        lvwRemote.ListViewItemSorter = remoteSorter
        lvwRemote.ListViewItemSorter = Nothing
        ' Keeps the folder combo in step with the listed folder.
        PushRemoteDir()
    End Sub

    ''' <summary>
    ''' path is a remote folder, or "&lt;CDUP&gt;" for the parent folder.
    ''' </summary>
    Private Sub AttemptRemoteDirChange(ByVal path As String)
        Try
            FtpOperationInProgress = True
            ' "<CDUP>" asks for the parent folder rather than a named one.
            If path = "<CDUP>" Then
                AxXceedFtp1.ChangeToParentFolder()
            Else
                AxXceedFtp1.ChangeCurrentFolder(path)
            End If
            m_lastGoodRemoteDir = AxXceedFtp1.CurrentFolder
        Catch ex As Exception
            MsgBox(ResMan.GetString("ChrDirFailed") & " " & path & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
            ' After a failed change, the last folder known to work is entered again; a failure
            ' there is ignored.
            Try
                AxXceedFtp1.ChangeCurrentFolder(m_lastGoodRemoteDir)
            Catch
            End Try
        Finally
            FtpOperationInProgress = False
        End Try
        ' The listing is refreshed only while CurrentlyConnected reports a connection, whether the
        ' change succeeded or not.
        If CurrentlyConnected() Then mnuRemoteRefresh_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Deletes the selected rows, folders with their whole tree. With a "yyyy-MM-dd HH:mm:ss"
    ''' date only the files dated before it go and the folders stay.
    ''' </summary>
    Private Sub DeleteRemoteFiles(ByVal olderThan As String)
        Dim colDelete As New Collection
        Dim de As DirEntry
        Dim item As DirEntry
        Dim index As Integer
        Dim i As Integer

        ' Cleared per batch; DeleteRemoteEntry throws once it turns True.
        m_abortBatch = False
        Try
            FtpOperationInProgress = True
            DeleteInProgress = True
            ' The selected indices are copied so the loop runs over a fixed set.
            For Each index In CopySelectedIndexCollection(lvwRemote.SelectedIndices)
                de = lvwRemote.Items(index).Tag
                colDelete.Add(de)
                If de.dType = DirEntryType.DET_DIRECTORY Then
                    ' Branch names come back relative to the folder, so they are prefixed, e.g.
                    ' "img" and "a/b.png" give "img/a/b.png".
                    GetRemoteBranch(de.filename & "/")
                    For Each item In colRemoteFiles
                        item.filename = de.filename & "/" & item.filename
                        colDelete.Add(item)
                    Next
                End If
            Next
            ' Files first, then the folders from the deepest up.
            For Each de In colDelete
                ' With the fixed-width, largest-unit-first date format, string order matches time
                ' order; Nothing deletes every file.
                If de.dType = DirEntryType.DET_FILE And (olderThan Is Nothing OrElse de.sDate < olderThan) Then
                    DeleteRemoteEntry(de)
                End If
            Next
            ' Walking backwards removes each selected folder's branch entries, which were added
            ' after it, before the folder itself.
            For i = colDelete.Count To 1 Step -1
                de = colDelete(i)
                If de.dType = DirEntryType.DET_DIRECTORY And olderThan Is Nothing Then DeleteRemoteEntry(de)
            Next
        Catch ex As Exception
            ' An OperationCanceledException from an abort ends both loops here without a message.
            If Not m_abortBatch Then MsgBox(ResMan.GetString("DeleteFailed") & vbCrLf & ex.Message, MsgBoxStyle.Exclamation)
        Finally
            DeleteInProgress = False
            FtpOperationInProgress = False
        End Try
        If CurrentlyConnected() Then mnuRemoteRefresh_Click(Nothing, Nothing)
    End Sub

    Private Sub DeleteRemoteEntry(ByVal de As DirEntry)
        ' Throwing rather than returning stops the whole batch in the caller.
        If m_abortBatch Then Throw New OperationCanceledException
        m_frmDeleteProgress.lblFile.Text = de.filename
        LogFtpOperation(ResMan.GetString("Deleting") & " " & de.filename)
        ' Lets the progress label repaint and an abort click run before the next server call.
        Application.DoEvents()
        If de.dType = DirEntryType.DET_DIRECTORY Then
            AxXceedFtp1.RemoveFolder(de.filename)
        Else
            AxXceedFtp1.DeleteFile(de.filename)
        End If
    End Sub
#End Region

#Region " Transfers "
    ''' <summary>
    ''' Sends files and folder trees to the current remote folder. Returns False when aborted.
    ''' </summary>
    Private Function RemoteUploadFiles(ByVal colEntries As Collection) As Boolean
        Dim colBatch As New Collection
        Dim colBranch As Collection
        Dim de As DirEntry
        Dim item As DirEntry
        ' Stays "" unless a site upload asked for start-page checks, which disables every check
        ' below.
        Dim startPage As String = ""
        Dim noStartPage As String = ""

        ' For a whole site, each folder is checked for the connection's start page.
        If m_checkForStartPage And Not m_currentCon Is Nothing Then startPage = m_currentCon.startPage
        ' "/" stands for the top folder, counted as lacking the start page until a top-level file
        ' matches it.
        If startPage <> "" Then noStartPage = "/"
        For Each de In colEntries
            ' The name match ignores case; a match removes the "/" mark.
            If de.dType = DirEntryType.DET_FILE And StrComp(de.filename, startPage, CompareMethod.Text) = 0 Then noStartPage = ""
        Next
        For Each de In colEntries
            If de.dType = DirEntryType.DET_DIRECTORY Then
                colBatch.Add(de)
                ' fullpath is joined directly to the page name, so a folder's fullpath must end
                ' with a separator.
                If startPage <> "" AndAlso Not File.Exists(de.fullpath & startPage) Then noStartPage &= vbCrLf & de.filename
                ' GetLocalBranch fills colBranch with every entry below that folder.
                GetLocalBranch(colBranch, de.fullpath)
                For Each item In colBranch
                    ' Local separators become "/", e.g. "css\x.css" under "site" gives
                    ' "site/css/x.css".
                    item.filename = de.filename & "/" & item.filename.Replace("\"c, "/"c).Replace(Path.DirectorySeparatorChar, "/"c)
                    ' Folders always go into the batch so they exist remotely; files only when
                    ' newer than m_siteUploadDate, or all when it is "".
                    If item.dType = DirEntryType.DET_DIRECTORY Then
                        If startPage <> "" AndAlso Not File.Exists(item.fullpath & startPage) Then noStartPage &= vbCrLf & item.filename
                        colBatch.Add(item)
                    ElseIf m_siteUploadDate = "" Or item.sDate > m_siteUploadDate Then
                        colBatch.Add(item)
                    End If
                Next
            ElseIf de.dType = DirEntryType.DET_FILE And (m_siteUploadDate = "" Or de.sDate > m_siteUploadDate) Then
                colBatch.Add(de)
            End If
        Next
        ' The check is one-shot and must be requested again before the next upload.
        m_checkForStartPage = False

        RemoteUploadFiles = TransferFiles(colBatch, True)
        ' Lists "/" and each folder found without the start page, after the transfer has run.
        If noStartPage <> "" Then MsgBox(ResMan.GetString("StartPageMissing") & " " & startPage & vbCrLf & noStartPage, MsgBoxStyle.Exclamation)
        If CurrentlyConnected() Then mnuRemoteRefresh_Click(Nothing, Nothing)
    End Function

    Private Sub mnuRemoteDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoteDownload.Click, butDownloadXP.Click, butRemoteDownloadXP.Click
        Dim colBatch As New Collection
        Dim de As DirEntry
        Dim item As DirEntry
        Dim index As Integer
        ' May be "<DESKTOP>", which is turned into the real desktop path below.
        Dim target As String = GetLocalDirectory()

        If RemoteSelection() = LMFTP_SELECTION_TYPE.NONE Then
            MsgBox(ResMan.GetString("OneOrMoreItemRequired"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If target = "<DESKTOP>" Then target = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory) & Path.DirectorySeparatorChar
        Try
            For Each index In CopySelectedIndexCollection(lvwRemote.SelectedIndices)
                de = lvwRemote.Items(index).Tag
                ' The local target is the download folder plus the remote name.
                de.fullpath = target & de.filename
                colBatch.Add(de)
                If de.dType = DirEntryType.DET_DIRECTORY Then
                    GetRemoteBranch(de.filename & "/")
                    For Each item In colRemoteFiles
                        item.filename = de.filename & "/" & item.filename
                        ' Remote "/" becomes the local separator, e.g. "img/a.png" gives
                        ' "img\a.png" on Windows.
                        item.fullpath = target & item.filename.Replace("/"c, Path.DirectorySeparatorChar)
                        colBatch.Add(item)
                    Next
                End If
            Next
        Catch ex As Exception
            ' A listing failure stops before anything is transferred.
            MsgBox(ResMan.GetString("RemoteListingFailed") & vbCrLf & ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        End Try

        ' A failed download must not reset the remote pane: it stays in the folder it was in.
        m_failSafeTransferActive = True
        ' The remote folder from before the batch, set again once it ends.
        m_currentlyDownloading = GetRemoteDirectory()
        Try
            TransferFiles(colBatch, False)
            If CurrentlyConnected() Then AxXceedFtp1.ChangeCurrentFolder(m_currentlyDownloading)
        Catch
        Finally
            ' Reset in Finally so later disconnects get the normal handling again.
            m_failSafeTransferActive = False
            m_currentlyDownloading = ""
        End Try
        RefreshLocalFiles()
    End Sub

    ''' <summary>
    ''' Transfers a batch in which filename is the remote name, relative to the current remote
    ''' folder, and fullpath the local one. Failed items go to the transfer log, which can send
    ''' them again. Returns False when aborted.
    ''' </summary>
    Private Function TransferFiles(ByVal colBatch As Collection, ByVal upload As Boolean) As Boolean
        Dim frmLog As New FormTransferLog(Me)
        Dim de As DirEntry
        ' Sum of all entry sizes, used as the overall progress bar range.
        Dim total As Long = 0
        Dim count As Integer = 0

        For Each de In colBatch
            total += de.lSize
        Next
        ' Both are reset per batch, so an abort or an answer-for-all never carries over to the
        ' next one.
        m_abortBatch = False
        m_existingFileAction = EXISTING_FILE_ACTIONS.ASK
        Try
            FtpOperationInProgress = True
            TransferInProgress = True
            ' At least 1 so a batch with no bytes still gets a valid maximum.
            m_frmProgress.pbAll.Maximum = CInt(Math.Max(total, 1))
            For Each de In colBatch
                ' Checked before each item, so an abort takes effect between files.
                If m_abortBatch Then Exit For
                count += 1
                m_frmProgress.lblFilename.Text = de.filename
                ' Shows position within the batch, e.g. "3 / 10".
                m_frmProgress.lblAllFiles.Text = count & " / " & colBatch.Count
                Try
                    If de.dType = DirEntryType.DET_DIRECTORY Then
                        If upload Then
                            ' A remote folder is created only if missing;
                            ' Directory.CreateDirectory accepts an existing folder.
                            If Not AxXceedFtp1.FileExists(de.filename) Then AxXceedFtp1.CreateFolder(de.filename)
                        Else
                            Directory.CreateDirectory(de.fullpath)
                        End If
                    ElseIf de.lSize > g_ftpConfig.warningFileSize * 1024 AndAlso MsgBox(de.filename & " (" & FormatSize(de.lSize) & ")" & vbCrLf & _
                            ResMan.GetString("LargeFileWarning"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.No Then
                        ' A file larger than the Options' limit is skipped; the batch goes on.
                    ElseIf ReplaceAllowed(de, upload) Then
                        LogFtpOperation(ResMan.GetString(IIf(upload, "Uploading", "Downloading")) & " " & de.filename)
                        m_currentFileSize = de.lSize
                        m_frmProgress.pbCurrent.Value = 0
                        ' The transfer mode is chosen per file from its name.
                        AxXceedFtp1.RepresentationType = GetRepresentationType(de.filename)
                        If upload Then
                            AxXceedFtp1.SendFile(de.fullpath, de.filename)
                        Else
                            AxXceedFtp1.ReceiveFile(de.filename, de.fullpath)
                        End If
                        ' Adds the size only after SendFile or ReceiveFile returned without an
                        ' exception.
                        m_totalTransfered += m_currentFileSize
                    End If
                Catch ex As Exception
                    ' A failed item is logged and the batch goes on with the next one.
                    frmLog.PushDirEntry(de, ex.Message)
                End Try
            Next
        Finally
            TransferInProgress = False
            FtpOperationInProgress = False
        End Try

        ' After an abort the log is not shown and nothing is retried.
        If Not m_abortBatch And frmLog.ShowRequired Then
            frmLog.ShowDialog()
            ' Items picked for retry run as a new batch in the same direction, and its result is
            ' returned.
            If Not frmLog.RetriesCollection Is Nothing Then Return TransferFiles(frmLog.RetriesCollection, upload)
        End If
        Return Not m_abortBatch
    End Function

    ''' <summary>
    ''' Asks whether an existing target may be replaced, remembering an answer for all.
    ''' </summary>
    Private Function ReplaceAllowed(ByVal de As DirEntry, ByVal upload As Boolean) As Boolean
        Dim frmReplace As FormReplace

        If upload Then
            ' A target that doesn't exist needs no question.
            If Not AxXceedFtp1.FileExists(de.filename) Then Return True
        ElseIf Not File.Exists(de.fullpath) Then
            Return True
        End If
        ' A remembered answer decides at once: REPLACE_ALL gives True, SKIP_ALL gives False.
        If m_existingFileAction <> EXISTING_FILE_ACTIONS.ASK Then Return m_existingFileAction = EXISTING_FILE_ACTIONS.REPLACE_ALL

        frmReplace = New FormReplace
        frmReplace.lblFilename.Text = de.filename
        ' Preset to CANCEL so closing the dialog without a choice cancels the batch.
        frmReplace.action = FormReplace.REPLACE_ACTIONS.CANCEL
        frmReplace.ShowDialog(Me)
        Select Case frmReplace.action
            Case FormReplace.REPLACE_ACTIONS.OVERWRITE_ALL
                m_existingFileAction = EXISTING_FILE_ACTIONS.REPLACE_ALL
            Case FormReplace.REPLACE_ACTIONS.SKIP_ALL
                m_existingFileAction = EXISTING_FILE_ACTIONS.SKIP_ALL
            Case FormReplace.REPLACE_ACTIONS.CANCEL
                ' The batch stops before its next item because TransferFiles checks m_abortBatch.
                m_abortBatch = True
        End Select
        ' Only OVERWRITE and OVERWRITE_ALL allow replacing; any other choice returns False.
        ReplaceAllowed = frmReplace.action = FormReplace.REPLACE_ACTIONS.OVERWRITE Or frmReplace.action = FormReplace.REPLACE_ACTIONS.OVERWRITE_ALL
        frmReplace.Dispose()
    End Function

    ''' <summary>
    ''' Opens an entry with the program for action, one of the verbs GetShellActions lists ("" is
    ''' the default one, "&lt;EDIT&gt;" the text editor). A remote file is downloaded to a
    ''' temporary folder first.
    ''' </summary>
    Private Sub ExecuteShellAction(ByVal de As DirEntry, ByVal action As String, ByVal isLocal As Boolean)
        Dim colBatch As New Collection
        Dim startInfo As ProcessStartInfo

        Try
            If Not isLocal Then
                ' A random subfolder lets the file keep its own name without clashing with earlier
                ' downloads.
                de.fullpath = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
                Directory.CreateDirectory(de.fullpath)
                ' Only the last part of the remote name is kept.
                de.fullpath = Path.Combine(de.fullpath, Path.GetFileName(de.filename))
                colBatch.Add(de)
                ' Nothing is opened when the download was aborted or left no file.
                If Not TransferFiles(colBatch, False) OrElse Not File.Exists(de.fullpath) Then Exit Sub
            End If
            ' A separator other than "\" marks a non-Windows system, where the verb is not used.
            If Path.DirectorySeparatorChar <> "\"c Then
                ' Mono can't shell-execute a document: the desktop's opener does it.
                startInfo = New ProcessStartInfo("xdg-open", Chr(34) & de.fullpath & Chr(34))
            ElseIf action = "<EDIT>" Then
                startInfo = New ProcessStartInfo("notepad.exe", Chr(34) & de.fullpath & Chr(34))
            Else
                ' The file itself is started with the chosen verb; "" gives the default one.
                startInfo = New ProcessStartInfo(de.fullpath)
                startInfo.Verb = action
            End If
            Process.Start(startInfo)
        Catch ex As Exception
            MsgBox(ResMan.GetString("ExceptionMsg") & vbCrLf & ex.Message, MsgBoxStyle.Critical, "")
        End Try
    End Sub
#End Region
End Class
