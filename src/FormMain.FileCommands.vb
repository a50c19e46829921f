' Implements the file commands of a two-pane transfer window, with local files on one side and an
' FTP server on the other. It covers delete, rename, new folder and refresh, double-click
' navigation, a context menu of shell verbs, and panel layout. Each list view item carries a
' DirEntry in its Tag, and every handler reads type and path from it. Recursive work expands a
' directory into a flat, growing Collection. The shared fields relativeLocalPath and
' relativeRemotePath are set just before each GetLocalFiles or GetRemoteFiles call, so their
' values track the directory being expanded.
Imports XceedFtpLib
Imports System.IO
Imports LMSystemCombo
Imports System.Text

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "Local Menu"
    Private Sub mnuLocalDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLocalDelete.Click, butLocalDeleteXP.Click
        'Retrieve filename and delete
        'The label includes no path information!
        If LocalSelection() = LMFTP_SELECTION_TYPE.NONE Then
            MsgBox(ResMan.GetString("OneOrMoreItemRequired"), MsgBoxStyle.Exclamation, "")
            Exit Sub
        End If
        Dim msg As String

        ' Only a lone file gets a confirmation naming it; a single directory or any mixed
        ' selection gets the generic message.
        If LocalSelection() = LMFTP_SELECTION_TYPE.SINGLE_FILE Then
            msg = ResMan.GetString("ConfirmDeleteSingleFile") & " " & lvwLocal.SelectedItems.Item(0).Text & " ?"
        Else
            msg = ResMan.GetString("ConfirmDeleteMultipleFiles")
        End If
        Dim answer As MsgBoxResult
        answer = MsgBox(msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "")
        If answer <> MsgBoxResult.Yes Then
            Exit Sub
        End If

        ' The loop reads list indices from this Collection, which is 1-based, rather than from the
        ' live SelectedIndices.
        Dim collIndices As Collection = CopySelectedIndexCollection(lvwLocal.SelectedIndices)

        Dim itemCount As Integer = collIndices.Count
        Dim i As Integer
        Dim file As FileInfo
        Dim dirent As DirEntry
        Dim j As Integer
        For i = 1 To itemCount
            dirent = CType(lvwLocal.Items(CInt(collIndices.Item(i))).Tag, DirEntry)
            Select Case dirent.dType
                Case DirEntryType.DET_FILE
                    file = New FileInfo(dirent.fullpath)
                    Try
                        file.Delete()
                    Catch ex As Exception
                        MsgBox(ResMan.GetString("DeleteFailed") & vbCrLf & ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "")
                    End Try
                ' A directory is flattened parent-first and then deleted back to front, so files
                ' and deeper folders go before the folders holding them; RmDir would fail on a
                ' non-empty folder. Example: folder holding x and S, with S holding y, yields [x,
                ' S, y] and deletes y, S, x, then the folder itself.
                Case DirEntryType.DET_DIRECTORY
                    Dim coll As New Collection
                    Dim de As DirEntry
                    ' GetLocalBranch reassigns this field for each subdirectory and clears it to
                    ' "" when done.
                    relativeLocalPath = dirent.filename
                    GetLocalBranch(coll, dirent.fullpath)
                    ' Each failure is reported and the loop goes on, so one locked file does not
                    ' stop the rest.
                    For j = coll.Count To 1 Step -1
                        de = CType(coll.Item(j), DirEntry)
                        If de.dType = DirEntryType.DET_DIRECTORY Then
                            Try
                                RmDir(de.fullpath)
                            Catch ex As Exception
                                MsgBox(ResMan.GetString("deldirhiddenfile"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "")
                            End Try
                        Else
                            file = New FileInfo(de.fullpath)
                            Try
                                file.Delete()
                            Catch ex As Exception
                                MsgBox(ResMan.GetString("DeleteFailed") & vbCrLf & ex.Message, MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "")
                            End Try
                        End If
                    Next
                    Try
                        RmDir(dirent.fullpath)
                    Catch ex As Exception
                        MsgBox(ResMan.GetString("deldirhiddenfile"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "")
                    End Try
                Case DirEntryType.DET_DESKTOP
                    'nop
                Case DirEntryType.DET_DRIVE
                    'nop
                Case DirEntryType.DET_MY_COMPUTER
                    'nop
                Case Else
                    'Particular directories (such as My documents or Desktop) are not handled for the moment
            End Select
        Next
        ' The list is reloaded from disk instead of removing items one by one, so partly failed
        ' deletes still show their true state.
        RefreshLocalFiles()
        GiveLocalFocus()
    End Sub

    Private Sub mnuLocalRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLocalRename.Click, butLocalRenameXP.Click
        ' Renaming is offered only for exactly one file or one directory; drives and special
        ' entries are excluded because LocalSelection counts neither.
        If (LocalSelection() <> LMFTP_SELECTION_TYPE.SINGLE_DIR) And (LocalSelection() <> LMFTP_SELECTION_TYPE.SINGLE_FILE) Then
            Exit Sub
        End If
        Dim lvwLocalItem As ListViewItem
        lvwLocalItem = lvwLocal.SelectedItems.Item(0)
        lvwLocal.LabelEdit = True
        ' Only starts in-place editing of the label; nothing is renamed on disk here.
        lvwLocalItem.BeginEdit()
    End Sub

    Private Sub mnuLocalMkdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLocalMkdir.Click, butLocalMkdirXP.Click
        'Create a new directory
        Dim thePath As String
        ' The desktop is shown under a pseudo-path, so the real folder is looked up and given a
        ' trailing separator. Below, the name is appended straight onto thePath, so CurrentDir
        ' must already end in one.
        If LmSystemCombo1.CurrentDir = "<DESKTOP>" Then
            thePath = System.Environment.GetFolderPath(System.Environment.SpecialFolder.DesktopDirectory) & Path.DirectorySeparatorChar
        Else
            thePath = LmSystemCombo1.CurrentDir
        End If
        Dim newFolder As String
        Dim nKey As Integer
        Dim newDir As DirectoryInfo
        nKey = 1
        ' nKey is incremented before the existence test, so candidates run "New Folder", "New
        ' Folder (2)", "New Folder (3)"… until one does not exist.
        Do
            If nKey = 1 Then
                newFolder = ResMan.GetString("NewFolder")
            Else
                newFolder = ResMan.GetString("NewFolder") & " (" & CStr(nKey) & ")"
            End If
            nKey = nKey + 1
            newDir = New DirectoryInfo(thePath & newFolder)
        Loop Until newDir.Exists = False
        Try
            MkDir(thePath & newFolder)
        Catch
            MsgBox(ResMan.GetString("MkDirFailed"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "")
            Exit Sub
        End Try
        Dim lvwLocalItem As ListViewItem
        ' The item is added by hand rather than by reloading the list, so the new folder can go
        ' straight into label editing.
        lvwLocalItem = lvwLocal.Items.Add(newFolder)
        lvwLocalItem.ImageIndex = IMAGE_INDEXES.IMG_FOLDER
        lvwLocalItem.SubItems.Add("")
        lvwLocalItem.SubItems.Add(ResMan.GetString("FileFolder"))
        lvwLocalItem.SubItems.Add(Format(Now, DATE_FORMAT))
        Dim dirent As DirEntry
        With dirent
            .dType = DirEntryType.DET_DIRECTORY
            .filename = newFolder
            .fullpath = thePath & newFolder & Path.DirectorySeparatorChar
            .lSize = 0
            ' The tag's date is copied from the displayed sub-item, so both show the same
            ' formatted text.
            .sDate = lvwLocalItem.SubItems(3).Text
        End With
        lvwLocalItem.Tag = dirent

        'Edit label
        lvwLocal.LabelEdit = True
        lvwLocalItem.BeginEdit()
    End Sub

    ''' <summary>
    ''' The expansion is breadth-first over one Collection: colFiles.Count is read again on every
    ''' pass, so directories appended by GetLocalFiles are visited in turn. The result lists each
    ''' parent before its contents, which the delete handler relies on.
    ''' </summary>
    Private Sub GetLocalBranch(ByRef colFiles As Collection, ByVal directory As String)
        GetLocalFiles(colFiles, directory, False)
        Dim i As Integer
        Dim de As DirEntry
        i = 1
        While i <= colFiles.Count
            de = colFiles.Item(i)
            If de.dType = DirEntryType.DET_DIRECTORY Then
                relativeLocalPath = de.filename
                GetLocalFiles(colFiles, de.fullpath, True)
            End If
            i = i + 1
        End While
        ' The field is cleared on exit so a later listing does not inherit the last subdirectory
        ' name.
        relativeLocalPath = ""
    End Sub

    Private Sub mnuRemoteRename_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoteRename.Click, butRemoteRenameXP.Click
        If (RemoteSelection() <> LMFTP_SELECTION_TYPE.SINGLE_DIR) And (RemoteSelection() <> LMFTP_SELECTION_TYPE.SINGLE_FILE) Then
            Exit Sub
        End If
        Dim lvwRemoteItem As ListViewItem
        lvwRemoteItem = lvwRemote.SelectedItems.Item(0)
        ' The item is focused before editing starts, as in the remote new-folder handler.
        lvwRemoteItem.Focused = True
        lvwRemote.LabelEdit = True
        lvwRemoteItem.BeginEdit()
    End Sub

    Private Sub mnuRemoteMkdir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoteMkdir.Click, butRemoteMkdirXP.Click
        'Create a new folder in current directory
        Dim newFolder As String
        Dim nKey As Integer
        Dim dirent As DirEntry
        ' The image list is filled on demand so IMG_FOLDER is a valid index for the new item.
        If imgIconsSmall.Images.Count = 0 Then
            InitBitmaps()
        End If
        nKey = 1
        ' Name clashes are checked only against the entries now listed, by comparing each tag's
        ' filename. A file of the same name also counts as taken.
        While True
            If nKey = 1 Then
                newFolder = ResMan.GetString("NewFolder")
            Else
                newFolder = ResMan.GetString("NewFolder") & " (" & CStr(nKey) & ")"
            End If
            nKey = nKey + 1
            'Check whether a file or a folder has the same name
            Dim exists As Boolean = False
            Dim i As Integer
            For i = 0 To lvwRemote.Items.Count - 1
                dirent = CType(lvwRemote.Items.Item(i).Tag, DirEntry)
                If dirent.filename = newFolder Then
                    exists = True
                    Exit For
                End If
            Next
            If Not exists Then Exit While
        End While
        Try
            AxXceedFtp1.CreateFolder(newFolder)
        Catch
            'Replaces spaces with underscores
            Try
                ' If the server rejects the name, one retry swaps spaces for underscores, e.g.
                ' "New Folder (2)" becomes "New_Folder_(2)". The swapped name is also used for the
                ' list item.
                newFolder = Microsoft.VisualBasic.Replace(newFolder, " ", "_")
                AxXceedFtp1.CreateFolder(newFolder)
            Catch
                MsgBox(ResMan.GetString("MkDirFailed"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "")
                Exit Sub
            End Try
        End Try

        Dim lvwRemoteItem As ListViewItem
        lvwRemoteItem = lvwRemote.Items.Add(newFolder)
        lvwRemoteItem.ImageIndex = IMAGE_INDEXES.IMG_FOLDER
        lvwRemoteItem.SubItems.Add("")
        lvwRemoteItem.SubItems.Add(ResMan.GetString("FileFolder"))
        lvwRemoteItem.SubItems.Add(Format(Now, DATE_FORMAT))
        dirent = New DirEntry
        With dirent
            .dType = DirEntryType.DET_DIRECTORY
            .filename = newFolder
            ' fullpath holds only the bare name, relative to the current remote directory.
            .fullpath = newFolder
            .lSize = 0
            .sDate = lvwRemoteItem.SubItems(3).Text
        End With
        lvwRemoteItem.Tag = dirent

        'Edit label
        lvwRemoteItem.Focused = True
        lvwRemote.LabelEdit = True
        lvwRemoteItem.BeginEdit()

    End Sub

    ''' <summary>
    ''' Only the first listing is guarded. Abort rethrows to the caller, Retry jumps back and
    ''' reissues the listing, and Ignore returns with no branch. Subfolder listings in the loop
    ''' below are not wrapped.
    ''' </summary>
    Private Sub GetRemoteBranch(ByVal folder As String)
        Dim ex As Exception
restart:
        Try
            GetRemoteFiles(folder, False)
        Catch ex
            'Something went wrong on the network
            Select Case MsgBox(ResMan.GetString("branchError") & " " & folder, MsgBoxStyle.AbortRetryIgnore Or MsgBoxStyle.Exclamation, "")
                Case MsgBoxResult.Abort
                    Throw ex
                Case MsgBoxResult.Retry
                    GoTo restart
                Case MsgBoxResult.Ignore
                    Exit Sub
                Case Else
            End Select
        End Try
        Dim i As Integer
        Dim de As DirEntry
        i = 1
        ' colRemoteFiles is a shared field that grows as GetRemoteFiles appends entries.
        ' Re-reading its Count each pass walks new subdirectories breadth-first. folder must end
        ' in "/" because names are appended directly.
        While i <= colRemoteFiles.Count
            de = colRemoteFiles.Item(i)
            If de.dType = DirEntryType.DET_DIRECTORY Then
                relativeRemotePath = de.filename & "/"
                GetRemoteFiles(folder & de.filename & "/", True)
            End If
            i = i + 1
        End While
    End Sub

    Private Sub mnuRemoteRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoteRefresh.Click, butRemoteRefreshXP.Click
        Try
            RefreshRemoteFiles()
        Catch
            MsgBox(ResMan.GetString("RemoteListingFailed"), MsgBoxStyle.Critical, "")
        End Try
        GiveRemoteFocus()
    End Sub

    Private Sub mnuRemoteDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoteDelete.Click, butRemoteDeleteXP.Click
        If RemoteSelection() = LMFTP_SELECTION_TYPE.NONE Then
            MsgBox(ResMan.GetString("OneOrMoreItemRequired"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        Dim msg As String
        If RemoteSelection() = LMFTP_SELECTION_TYPE.SINGLE_FILE Then
            msg = ResMan.GetString("ConfirmDeleteSingleFile") & " " & lvwRemote.SelectedItems.Item(0).Text & " ?"
        Else
            msg = ResMan.GetString("ConfirmDeleteMultipleFiles")
        End If
        Dim answer As MsgBoxResult
        answer = MsgBox(msg, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "")
        If answer <> MsgBoxResult.Yes Then
            Exit Sub
        End If
        ' The confirmed deletion is handed to DeleteRemoteFiles with Nothing as its argument.
        DeleteRemoteFiles(Nothing)
        GiveRemoteFocus()

    End Sub
#End Region

#Region "Events"
    Private Sub lvwLocal_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwLocal.DoubleClick

        Dim de As DirEntry
        Dim path As String
        Dim lvwli As ListViewItem
        lvwli = lvwLocal.FocusedItem
        'Check if there is an item with focus
        If lvwli Is Nothing Then
            Exit Sub
        End If
        ' ResolveDe is applied to the tag before the entry type is examined.
        de = lvwli.Tag
        ResolveDe(de)
        Select Case de.dType
            Case DirEntryType.DET_DIRECTORY
                path = de.fullpath
            Case DirEntryType.DET_DESKTOP
                path = de.fullpath
            Case DirEntryType.DET_DRIVE
                Dim drive As String
                ' The drive letter is mapped to a zero-based index, e.g. "c" → "C" → 67 − 65 = 2.
                ' Listing it probes whether the drive is ready. An exception shows the not-ready
                ' message and the current directory is left unchanged.
                drive = Mid(de.fullpath, 1, 1)
                Try
                    If drive <> System.IO.Path.DirectorySeparatorChar Then Dir(DriveDirectory(Asc(drive.ToUpper) - 65))
                Catch
                    MsgBox(drive & ":\ " & ResMan.GetString("DriveNotReady") & vbNewLine & vbNewLine & ResMan.GetString("RemovableMedia") & vbNewLine & ResMan.GetString("NetworkDrive"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "")
                    Exit Sub
                End Try
                LmSystemCombo1.CurrentDir = de.fullpath
                Exit Sub
            Case DirEntryType.DET_FILE
                'We want to launch it!
                Dim file As FileInfo = New FileInfo(de.fullpath)
                ' A shortcut whose target is an existing directory is browsed into. Any other
                ' shortcut, or one that resolves to nothing, falls through and is treated like an
                ' ordinary file.
                If file.Extension = ".lnk" Then
                    Dim targetPath As String
                    m_util.LnkResolve(Handle, de.fullpath, targetPath)
                    If targetPath <> "" Then
                        Dim dirPath As DirectoryInfo = New DirectoryInfo(targetPath)
                        If dirPath.Exists Then
                            Try
                                LmSystemCombo1.CurrentDir = targetPath
                            Catch
                                MsgBox(ResMan.GetString("ChrDirFailed"), vbExclamation, "")
                            End Try
                            Exit Sub
                        End If
                    End If
                End If
                ' With the open-on-double-click option set, or while an FTP operation is in
                ' progress, the file is opened locally; otherwise it is uploaded.
                If CBool(g_ftpConfig.openOnLocalDblClick Or FtpOperationInProgress) Then
                    butLocalExecuteXP_Click(Nothing, Nothing)
                Else
                    mnuLocalUpload_Click(Nothing, Nothing)
                End If
                Exit Sub
            Case DirEntryType.DET_MY_COMPUTER
                LmSystemCombo1.CurrentDir = "<MY.COMPUTER>"
                Exit Sub
            Case DirEntryType.DET_MY_DOCUMENTS
                path = de.fullpath
        End Select
        'Try to change dir
        Dim oldDir As String
        oldDir = LmSystemCombo1.CurrentDir
        ' If setting CurrentDir throws, the previous directory is restored before the
        ' access-denied message, so the combo does not stay on a folder that could not be listed.
        Try
            LmSystemCombo1.CurrentDir = path
        Catch
            LmSystemCombo1.CurrentDir = oldDir
            MsgBox(path & " " & ResMan.GetString("AccessDenied") & vbNewLine & vbNewLine & ResMan.GetString("AccessDeniedEx"), MsgBoxStyle.OkOnly Or MsgBoxStyle.Exclamation, "")
        End Try
        GiveLocalFocus()
    End Sub

    Private Sub GiveRemoteFocus()
        ' Item(0) throws on an empty list; that is swallowed so the list still receives focus.
        Try
            lvwRemote.Items.Item(0).Selected = True
            lvwRemote.Items.Item(0).Focused = True
        Catch
        End Try
        lvwRemote.Focus()
    End Sub
    Private Sub GiveLocalFocus()
        Try
            lvwLocal.Items.Item(0).Selected = True
            lvwLocal.Items.Item(0).Focused = True
        Catch
        End Try
        lvwLocal.Focus()
    End Sub

    Private Sub lvwRemote_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwRemote.DoubleClick
        ' At the remote root the list shows saved connections, not server files. List index 0 maps
        ' to Collection item 1, hence the +1.
        If m_atRootRemote = True Then
            'Check we don't go too deep here
            If lvwRemote.SelectedItems.Count <> 1 Then Exit Sub
            EstablishConnection(CType(g_connections.Item(lvwRemote.SelectedItems.Item(0).Index + 1), FtpConnection), False, True)
            GiveRemoteFocus()
            Exit Sub
        End If
        Dim lvwli As ListViewItem
        lvwli = lvwRemote.FocusedItem
        If lvwli Is Nothing Then
            Exit Sub
        End If
        Dim dirent As DirEntry
        dirent = lvwli.Tag
        If dirent.dType = DirEntryType.DET_FILE Then
            If CBool(g_ftpConfig.openOnLocalDblClick) Then
                butRemoteExecuteXP_Click(Nothing, Nothing)
            Else
                mnuRemoteDownload_Click(Nothing, Nothing)
            End If
            Exit Sub
        End If
        ' The directory name is appended straight to GetRemoteDirectory(), so that value must end
        ' with a separator.
        AttemptRemoteDirChange(GetRemoteDirectory() & lvwli.Text)
        GiveRemoteFocus()
    End Sub
#End Region

#Region "Shell Actions lvwLocal"
    Private Sub mnuLocalFiles_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuLocalFiles.Popup
        ' Static keeps the designer's item count across popups. It is captured on the first popup,
        ' before any shell items are inserted.
        Static s_DefaultItemCount As Integer = 0
        Dim actions() As String
        Dim actionNames() As String
        ' compute default
        CheckControlContext()
        If s_DefaultItemCount = 0 Then
            s_DefaultItemCount = mnuLocalFiles.MenuItems.Count
        End If

        ' Shell verbs are inserted just after mnuLocalOpen. Each popup first removes items at that
        ' spot until the count is back to default. Example: 8 default items with mnuLocalOpen at
        ' index 3 and two verbs gives 10 items, and the next popup removes index 4 twice.
        Dim n As Integer = mnuLocalOpen.Index + 1
        While mnuLocalFiles.MenuItems.Count > s_DefaultItemCount
            mnuLocalFiles.MenuItems.RemoveAt(n)
        End While

        mnuActionsSeparator.Visible = False
        mnuLocalOpen.Visible = False
        Dim lvwItem As ListViewItem = lvwLocal.FocusedItem
        If lvwItem Is Nothing Then Return
        If lvwLocal.SelectedIndices.Count = 0 Then Return
        Dim dirent As DirEntry = lvwItem.Tag
        ResolveDe(dirent)
        GetShellActions(dirent, actions, actionNames)
        ' With no focused item, no selection or no verbs, the separator stays hidden and no verbs
        ' are shown.
        If actions Is Nothing Then Exit Sub
        mnuActionsSeparator.Visible = True
        For i As Integer = 0 To UBound(actions)
            Dim shellAction As New MenuItem(actionNames(i), AddressOf OnShellActionClick)
            mnuLocalFiles.MenuItems.Add(n, shellAction)
            n = n + 1
        Next
    End Sub

    Private Sub OnShellActionClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim mnuItem As MenuItem = CType(sender, MenuItem)
        Dim actions() As String
        Dim actionNames() As String
        ' The verb list is rebuilt from the focused item and matched by display text. If two verbs
        ' share a name, the first wins.
        Dim dirent As DirEntry = lvwLocal.FocusedItem.Tag
        ResolveDe(dirent)
        GetShellActions(dirent, actions, actionNames)
        For i As Integer = 0 To UBound(actions)
            If actionNames(i) = mnuItem.Text Then
                Dim j As Integer
                ' The chosen verb is run for every selected item, not only the focused one.
                For j = 0 To lvwLocal.SelectedIndices.Count - 1
                    dirent = lvwLocal.Items(lvwLocal.SelectedIndices(j)).Tag
                    ResolveDe(dirent)
                    ExecuteShellAction(dirent, actions(i), True)
                Next
                Exit Sub
            End If
        Next
    End Sub
#End Region

#Region "Windows Form icons scaling"
    Private Sub panLocalBottom_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles panLocalBottom.Resize
        ' Any exception from these layout assignments is caught and ignored.
        Try
            ' Integer / gives a Double, which is rounded when assigned to Left. Example: widths
            ' 500 and 201 give 149.5, stored as 150.
            panLocalToolbar.Left = (panLocalBottom.Width - panLocalToolbar.Width) / 2
            ' The two status panels are kept as wide as the local and remote halves, so each
            ' pane's status sits under it.
            StatusBarPanel1.Width = panLocal.Width + panRemoteLeft.Width
            StatusBarPanel2.Width = panRemote.Width
        Catch
        End Try
    End Sub

    Private Sub panRemoteBottom_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles panRemoteBottom.Resize
        Try
            panRemoteToolbar.Left = (panRemoteBottom.Width - panRemoteToolbar.Width) / 2
            ' The abort button is placed right after the centred remote toolbar.
            butRemoteAbortXP.Left = panRemoteToolbar.Left + panRemoteToolbar.Width
            panConnectionToolbar.Left = (panRemoteBottom.Width - panConnectionToolbar.Width) / 2
            StatusBarPanel1.Width = panLocal.Width + panRemoteLeft.Width
            StatusBarPanel2.Width = panRemote.Width
        Catch
        End Try
    End Sub
    Private Sub PanRemoteLeft_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles panRemoteLeft.Resize
        ' Centres the middle toolbar vertically within the panel between the two panes.
        panRemoteToolbarMiddle.Top = (panRemoteLeft.Height - panRemoteToolbarMiddle.Height) / 2
    End Sub
#End Region

    Private Function GetConnectionCount() As Long
        GetConnectionCount = g_connections.Count
    End Function

    Private Function CurrentlyConnected() As Boolean
        'Returns true if the connection has been initiated
        Try
            ' Any state other than not-connected counts as connected. If reading the state throws,
            ' the result is False.
            CurrentlyConnected = Not (AxXceedFtp1.CurrentState = EXFState.XCPT_NOTCONNECTED)
        Catch
            CurrentlyConnected = False
        End Try
    End Function

    ''' <summary>
    ''' Only entries typed as file or directory are counted, so a selection of drives or special
    ''' folders alone gives NONE. Example: two files and one directory give MULTIPLE_FILE_AND_DIR.
    ''' </summary>
    Private Function LocalSelection() As LMFTP_SELECTION_TYPE
        If lvwLocal.SelectedIndices.Count = 0 Then
            LocalSelection = LMFTP_SELECTION_TYPE.NONE
            Exit Function
        End If
        Dim i As Integer
        Dim numDirs As Integer, numFiles As Integer
        Dim dirent As DirEntry
        For i = 0 To lvwLocal.SelectedIndices.Count - 1
            dirent = lvwLocal.Items(lvwLocal.SelectedIndices(i)).Tag
            If dirent.dType = DirEntryType.DET_FILE Then
                numFiles = numFiles + 1
            ElseIf dirent.dType = DirEntryType.DET_DIRECTORY Then
                numDirs = numDirs + 1
            End If
        Next
        If numFiles = 1 And numDirs = 0 Then
            Return LMFTP_SELECTION_TYPE.SINGLE_FILE
        ElseIf numFiles = 0 And numDirs = 1 Then
            Return LMFTP_SELECTION_TYPE.SINGLE_DIR
        ElseIf (numFiles > 1) And (numDirs = 0) Then
            Return LMFTP_SELECTION_TYPE.MULTIPLE_FILE
        ElseIf (numFiles = 0) And (numDirs > 1) Then
            Return LMFTP_SELECTION_TYPE.MULTIPLE_DIR
        ElseIf (numFiles >= 1) And (numDirs >= 1) Then
            Return LMFTP_SELECTION_TYPE.MULTIPLE_FILE_AND_DIR
        Else
            Return LMFTP_SELECTION_TYPE.NONE
        End If
    End Function

    ''' <summary>
    ''' Uses the same counting and decision rules as LocalSelection, applied to the remote list.
    ''' </summary>
    Private Function RemoteSelection() As LMFTP_SELECTION_TYPE
        If lvwRemote.SelectedIndices.Count = 0 Then
            RemoteSelection = LMFTP_SELECTION_TYPE.NONE
            Exit Function
        End If
        Dim i As Integer
        Dim numDirs As Integer, numFiles As Integer
        Dim item As ListViewItem
        For i = 0 To lvwRemote.SelectedIndices.Count - 1
            item = lvwRemote.Items(lvwRemote.SelectedIndices(i))
            Dim dirent As DirEntry = item.Tag
            If dirent.dType = DirEntryType.DET_FILE Then
                numFiles = numFiles + 1
            ElseIf dirent.dType = DirEntryType.DET_DIRECTORY Then
                numDirs = numDirs + 1
            End If
        Next
        If (numFiles = 1) And (numDirs = 0) Then
            Return LMFTP_SELECTION_TYPE.SINGLE_FILE
        ElseIf numFiles = 0 And numDirs = 1 Then
            Return LMFTP_SELECTION_TYPE.SINGLE_DIR
        ElseIf numFiles > 1 And numDirs = 0 Then
            Return LMFTP_SELECTION_TYPE.MULTIPLE_FILE
        ElseIf numFiles = 0 And numDirs > 1 Then
            Return LMFTP_SELECTION_TYPE.MULTIPLE_DIR
        ElseIf numFiles >= 1 And numDirs >= 1 Then
            Return LMFTP_SELECTION_TYPE.MULTIPLE_FILE_AND_DIR
        Else
            Return LMFTP_SELECTION_TYPE.NONE
        End If
    End Function
End Class
