' Event handlers and helpers that tie the two file panes to the FTP control and the Windows shell.
' Connection loss and form closing both stop any running transfer by raising m_abortBatch, and
' closing also saves the window layout before ending the program. Local navigation goes through
' LmSystemCombo1, which checks each drive or folder before it is selected. Remote navigation goes
' through AttemptRemoteDirChange, with PushRemoteDir keeping cboRemoteDir in step via the
' m_inPushDir guard. Registry lookups under HKEY_CLASSES_ROOT supply file type names and shell
' verbs for local entries.
Option Explicit On 

Imports System.ComponentModel
Imports System.IO
Imports XceedFtpLib
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.Globalization
Imports System.Text
Imports System.Runtime.InteropServices

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private Sub AxXceedFtp1_Disconnected(ByVal sender As Object, ByVal e As System.EventArgs) Handles AxXceedFtp1.Disconnected

        ' With no current connection record there is nothing to clean up, so a second disconnect
        ' notification is ignored.
        If m_currentCon Is Nothing Then Exit Sub

        ' During a fail-safe transfer the drop is expected, so the message box and the reset of
        ' the remote pane are suppressed; only the connection record and status text are cleared.
        If Not m_failSafeTransferActive Then

            ' A drop during a data or listing transfer sets m_abortBatch so that the rest of a
            ' queued batch is not attempted on a dead connection.
            If AxXceedFtp1.CurrentState = EXFState.DataTransferActive _
                    Or AxXceedFtp1.CurrentState = EXFState.ListTransferActive Then
                m_abortBatch = True
            End If
            ' The control may raise this event off the UI thread, so the message box is marshalled
            ' to the form's thread when needed.
            If Me.InvokeRequired Then
                Me.Invoke(New MsgDisconnectedDelegate(AddressOf MsgBoxDisconnected))
            Else
                MsgBoxDisconnected()
            End If
        End If
        m_currentCon = Nothing
        StatusBarPanel2.Text = ResMan.GetString("NotConnected")
        ' Resetting to the remote root and refreshing leaves the remote pane showing a
        ' disconnected state that matches the cleared m_currentCon.
        If Not m_failSafeTransferActive Then
            SwitchToRootRemote()
            CheckControlContext()
            RefreshRemoteFiles()
        End If
    End Sub

    Private Sub FormMain_LocationChanged( _
                ByVal sender As Object, _
                ByVal e As System.EventArgs) Handles MyBase.LocationChanged

        ' The progress window is a separate form, so it would stay on screen when the main form is
        ' minimized; it is hidden then and shown again on any later location change while a
        ' transfer runs.
        If Me.WindowState = FormWindowState.Minimized And TransferInProgress Then
            m_frmProgress.Visible = False
        ElseIf TransferInProgress Then
            m_frmProgress.Visible = True
        End If

    End Sub

    Private Sub FormMain_Closing( _
                ByVal sender As Object, _
                ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing

        ' Any running transfer is aborted before closing, and both steps are wrapped in empty
        ' Catch blocks so a failure in the control cannot block the program from closing.
        If FtpOperationInProgress Then
            Try
                If AxXceedFtp1.CurrentState <> EXFState.XCPT_NOTCONNECTED And _
                    AxXceedFtp1.CurrentState <> EXFState.XCPT_IDLE Then

                    ' An abort during a data or listing transfer also flags m_abortBatch, so batch
                    ' code does not go on to the next file.
                    If AxXceedFtp1.CurrentState = EXFState.DataTransferActive _
                        Or AxXceedFtp1.CurrentState = EXFState.ListTransferActive Then
                        m_abortBatch = True
                    End If
                    AxXceedFtp1.Abort = True
                End If
            Catch
            End Try
            Try
                ' The state is read again after the abort; the control is disconnected only once
                ' it reports idle.
                If AxXceedFtp1.CurrentState = EXFState.XCPT_IDLE Then
                    AxXceedFtp1.Disconnect()
                End If
            Catch
            End Try
        End If

        ' Position and size are saved only for a normal window, so the stored bounds are never the
        ' maximized ones and a later restore gets a usable size.
        If WindowState <> FormWindowState.Maximized Then
            SaveSetting("DALSATIX FTP Site Manager", "Disposition", "FormMain_Left", CStr(Me.Left))
            SaveSetting("DALSATIX FTP Site Manager", "Disposition", "FormMain_Top", CStr(Me.Top))
            SaveSetting("DALSATIX FTP Site Manager", "Disposition", "FormMain_Width", CStr(Me.Width))
            SaveSetting("DALSATIX FTP Site Manager", "Disposition", "FormMain_Height", CStr(Me.Height))

        End If
        ' The rest of the layout is saved in every window state; after the last setting the
        ' program ends at once, so nothing after this handler runs.
        SaveSetting("DALSATIX FTP Site Manager", "Disposition", "FormMain_WindowState", CStr(Me.WindowState))
        ' The local pane width is stored as a whole percentage of the form width, e.g. a 300-pixel
        ' pane on a 1000-pixel form is stored as 30.
        SaveSetting("DALSATIX FTP Site Manager", "Disposition", "panLocalRatio", CStr(CInt((panLocal.Width * 100) / Me.Width)))
        SaveSetting("DALSATIX FTP Site Manager", "Disposition", "LocalView", CStr(lvwLocal.View))
        SaveSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnLocalFile", CStr(ColumnLocalFile.Width))
        SaveSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnLocalSize", CStr(ColumnLocalSize.Width))
        SaveSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnLocalType", CStr(ColumnLocalType.Width))
        SaveSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnLocalDate", CStr(ColumnLocalDate.Width))
        SaveSetting("DALSATIX FTP Site Manager", "Disposition", "RemoteView", CStr(lvwRemote.View))
        SaveSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnRemoteFile", CStr(ColumnRemoteFile.Width))
        SaveSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnRemoteSize", CStr(ColumnRemoteSize.Width))
        SaveSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnRemoteType", CStr(ColumnRemoteType.Width))
        SaveSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnRemoteDate", CStr(ColumnRemoteDate.Width))

        End

    End Sub

    Private Function IsLimited() As Boolean

        ' When m_licence reports limited mode the About box is shown first; True is returned only
        ' when IsDemo and isExpired both also return 1.
        If m_licence.IsLimited() = 1 Then
            mnuHelpAbout_Click(Nothing, Nothing)
            If m_licence.IsDemo() = 1 And m_licence.isExpired() = 1 Then
                Return True
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' Returns True as soon as any character from position 11 to 250 of the resource string differs
    ''' from "2"; if all of them are "2" a warning is shown and False is returned.
    ''' </summary>
    Private Function IsAppBatch() As Boolean
        Dim i As Object
        Dim regKey As String

        regKey = ResMan.GetString("RES_REGKEY", New System.Globalization.CultureInfo("en-US"))
        ' The loop counter is an Object, so it is converted with CInt before being used as a
        ' one-based Mid position.
        For i = 10 To 249 Step 1
            If Mid(regKey, CInt(i + 1), 1) <> "2" Then
                Return True
            End If
        Next i

        MsgBox(ResMan.GetString("RES_NOBATCHINFO"), , ResMan.GetString("RES_WARNING"))
        Return False

    End Function

    ''' <summary>
    ''' Each toolbar tooltip reuses the text of the matching menu item or a resource string, so
    ''' tooltips follow the localized captions.
    ''' </summary>
    Private Sub butLocalUploadXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butLocalUploadXP.MouseHover
        ToolTip.SetToolTip(butLocalUploadXP, mnuLocalUpload.Text)
    End Sub

    Private Sub butLocalDeleteXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butLocalDeleteXP.MouseHover
        ToolTip.SetToolTip(butLocalDeleteXP, mnuLocalDelete.Text)
    End Sub

    Private Sub butLocalRenameXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butLocalRenameXP.MouseHover
        ToolTip.SetToolTip(butLocalRenameXP, mnuLocalRename.Text)
    End Sub

    Private Sub butLocalRefreshXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butLocalRefreshXP.MouseHover
        ToolTip.SetToolTip(butLocalRefreshXP, mnuLocalRefresh.Text)
    End Sub

    Private Sub butLocalMkdirXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butLocalMkdirXP.MouseHover
        ToolTip.SetToolTip(butLocalMkdirXP, mnuLocalMkdir.Text)
    End Sub

    Private Sub butLocalExecuteXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butLocalExecuteXP.MouseHover
        ToolTip.SetToolTip(butLocalExecuteXP, ResMan.GetString("RES_EXECXUTE"))
    End Sub

    Private Sub butDisconnectXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butDisconnectXP.MouseHover
        ToolTip.SetToolTip(butDisconnectXP, ResMan.GetString("Disconnect"))
    End Sub

    Private Sub butRemoteDownloadXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butRemoteDownloadXP.MouseHover
        ToolTip.SetToolTip(butRemoteDownloadXP, mnuRemoteDownload.Text)
    End Sub

    Private Sub butRemoteDeleteXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butRemoteDeleteXP.MouseHover
        ToolTip.SetToolTip(butRemoteDeleteXP, mnuRemoteDelete.Text)
    End Sub

    Private Sub butRemoteRenameXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butRemoteRenameXP.MouseHover
        ToolTip.SetToolTip(butRemoteRenameXP, mnuRemoteRename.Text)
    End Sub

    Private Sub butRemoteRefreshXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butRemoteRefreshXP.MouseHover
        ToolTip.SetToolTip(butRemoteRefreshXP, mnuRemoteRefresh.Text)
    End Sub

    Private Sub butRemoteMkdirXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butRemoteMkdirXP.MouseHover
        ToolTip.SetToolTip(butRemoteMkdirXP, mnuRemoteMkdir.Text)
    End Sub

    Private Sub butConConnectXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butConConnectXP.MouseHover
        ToolTip.SetToolTip(butConConnectXP, ResMan.GetString("Connect"))
    End Sub

    Private Sub butConAddXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butConAddXP.MouseHover
        ToolTip.SetToolTip(butConAddXP, mnuConnectionAdd.Text)
    End Sub

    Private Sub butConDeleteXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butConDeleteXP.MouseHover
        ToolTip.SetToolTip(butConDeleteXP, mnuConnectionRemove.Text)
    End Sub

    Private Sub butConPropertiesXP_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles butConPropertiesXP.MouseHover
        ToolTip.SetToolTip(butConPropertiesXP, mnuConnectionProperties.Text)
    End Sub

    Private Sub LmSystemCombo1_SelectionChanged() Handles LmSystemCombo1.SelectionChanged
        ' A Static local keeps its value between calls, so only the first selection change, the
        ' one at startup, skips the refresh.
        Static skipStartupSelection As Boolean = True

        If skipStartupSelection Then
            skipStartupSelection = False
            Exit Sub
        End If
        RefreshLocalFiles()
        CheckControlContext()

    End Sub

    Private Sub LmSystemCombo1_SelectionChanging(ByVal newSelection As String, ByRef cancel As Boolean) Handles LmSystemCombo1.SelectionChanging
        Dim driveLetter As String
        Dim sMsg As String

        ' Only the first character is looked at; entries beginning with "<" are let through
        ' without any drive or folder check.
        driveLetter = Mid(newSelection, 1, 1)
        If driveLetter = "<" Then
            Exit Sub
        End If

        ' Paths starting with "\" or the separator have no drive letter, so the drive-ready probe is skipped for
        ' them.
        If driveLetter <> "\" And driveLetter <> Path.DirectorySeparatorChar Then
            Try
                ' Listing the drive's directory is used as a readiness probe; the drive index
                ' counts from A, e.g. "d" becomes "D" and gives index 3. An exception means the
                ' drive is not ready, and the selection is cancelled.
                Dir(DriveDirectory(Asc(driveLetter.ToUpper()) - Asc("A")))
            Catch
                sMsg = driveLetter & ":\ " & _
                        ResMan.GetString("DriveNotReady") & _
                        vbCrLf & vbCrLf & _
                        ResMan.GetString("RemovableMedia") & _
                        vbCrLf & _
                        ResMan.GetString("NetworkDrive")
                MsgBox(sMsg, vbExclamation, "")
                cancel = True
                Exit Sub
            End Try
        End If

        Try
            ' A missing folder is turned into an exception so that the same Catch path shows the
            ' change-directory failure and cancels the selection.
            If Not Directory.Exists(newSelection) Then
                Throw New Exception
            End If
        Catch
            MsgBox(ResMan.GetString("ChrDirFailed"), vbExclamation, "")
            cancel = True
        End Try

    End Sub

    Private Sub butUpDirXP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butUpDirXP.Click
        Try
            ' Focusing the first item after moving up lets keyboard navigation continue in the new
            ' folder.
            LmSystemCombo1.ChangeToParentDir()
            If lvwLocal.Items.Count <> 0 Then
                lvwLocal.Items(0).Focused = True
            End If
        Catch
            MsgBox(ResMan.GetString("ChrDirFailed"), vbExclamation, "")
        End Try
    End Sub

    Private Sub butUpDirRemoteXP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butUpDirRemoteXP.Click

        ' At the remote root there is no parent, so going up disconnects instead, asking first
        ' when confirmDisconnect in g_ftpConfig is non-zero.
        If GetRemoteDirectory() = "/" Then
            Disconnect(g_ftpConfig.confirmDisconnect <> 0, False)
            Exit Sub
        End If
        ' "<CDUP>" is passed as a marker rather than a path for AttemptRemoteDirChange to act on.
        AttemptRemoteDirChange("<CDUP>")
        GiveRemoteFocus()

    End Sub

    Private Sub PushRemoteDir()
        Dim i As Integer
        Dim folder As String

        ' m_inPushDir stays True while this method changes the selected index, so
        ' cboRemoteDir_SelectedIndexChanged does not treat the change as a user request and
        ' navigate again.
        m_inPushDir = True

        ' The folder is normalised to forward slashes with a trailing slash, e.g. "\pub\docs"
        ' becomes "/pub/docs/", so each folder matches a single combo entry.
        folder = Replace(AxXceedFtp1.CurrentFolder, "\", "/")
        If Mid(folder, Len(folder), 1) <> "/" Then
            folder = folder & "/"
        End If
        ' An existing entry is selected instead of adding a duplicate.
        For i = 0 To cboRemoteDir.Items.Count - 1 Step 1
            If cboRemoteDir.Items.Item(i) = folder Then
                cboRemoteDir.SelectedIndex = i
                m_inPushDir = False
                Exit Sub
            End If
        Next i

        cboRemoteDir.Items.Add(folder)
        ' The list is searched again after the Add because the new item's index is not taken from
        ' Add here; it is found by value.
        For i = 0 To cboRemoteDir.Items.Count - 1 Step 1
            If cboRemoteDir.Items.Item(i) = folder Then
                cboRemoteDir.SelectedIndex = i
                m_inPushDir = False
                Exit Sub
            End If
        Next i
        m_inPushDir = False
    End Sub

    Private Sub cboRemoteDir_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboRemoteDir.SelectedIndexChanged
        ' Selection changes are ignored while the remote pane is at its root state or while
        ' PushRemoteDir is syncing the combo.
        If m_atRootRemote Then Exit Sub

        If m_inPushDir Then Exit Sub

        AttemptRemoteDirChange(cboRemoteDir.Text)
        GiveRemoteFocus()

    End Sub

    Private Sub lvwLocal_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwLocal.EnabledChanged

        ' A disabled list gets the control background colour so it looks greyed out; enabling it
        ' restores the window colour.
        If lvwLocal.Enabled Then
            lvwLocal.BackColor = SystemColors.Window
        Else
            lvwLocal.BackColor = SystemColors.Control
        End If
    End Sub


    Private Sub lvwRemote_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwRemote.EnabledChanged

        If lvwRemote.Enabled Then
            lvwRemote.BackColor = SystemColors.Window
        Else
            lvwRemote.BackColor = SystemColors.Control
        End If
    End Sub

    Private Function GetFileType(ByVal filename As String) As String
        Dim ext As String
        Dim tokens() As String
        Dim classKey As RegistryKey
        Dim typeKey As RegistryKey
        Dim regType As String

        ' The extension is the text after the last dot, lowercased, e.g. "Report.PDF" gives
        ' ".pdf"; a name with no dot is simply a file.
        tokens = filename.Split(New [Char]() {"."c})

        If UBound(tokens) = 0 Then
            Return (ResMan.GetString("File"))
        Else
            ext = "." & LCase(tokens(UBound(tokens)))
            ' The extension key's default value names a class key, and that key's default value is
            ' the friendly type name that is returned.
            classKey = Registry.ClassesRoot.OpenSubKey(ext, False)
            If classKey Is Nothing Then
                ' An unregistered extension gives the resource text with "ZZZ" replaced by the
                ' extension in upper case, e.g. "PDF".
                Return (ResMan.GetString("UnknownExtension").Replace("ZZZ", UCase(Mid(ext, 2))))
            Else
                regType = CType(classKey.GetValue(Nothing), String)
                classKey.Close()
                If regType = Nothing Then
                    Return (ResMan.GetString("UnknownExtension").Replace("ZZZ", UCase(Mid(ext, 2))))
                Else
                    typeKey = Registry.ClassesRoot.OpenSubKey(regType, False)
                    ' When the class key named by the extension is missing, the function reaches
                    ' its end and returns Nothing.
                    If Not typeKey Is Nothing Then
                        Using typeKey
                            Return (CType(typeKey.GetValue(Nothing), String))
                        End Using
                    End If
                End If
            End If
        End If

    End Function

    ''' <summary>
    ''' de is replaced in place only when it is a shortcut that resolves; any other entry is left as
    ''' it was.
    ''' </summary>
    Private Sub ResolveDe(ByRef de As DirEntry)
        Dim targetFile As String
        Dim lnkFile As FileInfo
        Dim di As DirectoryInfo

        If de.fullpath = "" Then Exit Sub

        lnkFile = New FileInfo(de.fullpath)
        ' The extension test is case-sensitive, so only a lowercase ".lnk" is resolved.
        If lnkFile.Extension = ".lnk" Then

            m_util.LnkResolve(Me.Handle, de.fullpath, targetFile)
            ' An empty or unset target leaves the shortcut entry unchanged.
            If targetFile = "" Then Exit Sub

            de = New DirEntry
            de.filename = Path.GetFileName(targetFile)
            de.fullpath = targetFile
            di = New DirectoryInfo(targetFile)
            ' A target folder gets size 0, its creation time and a trailing separator on its path;
            ' a target file gets its real length and modification time.
            If di.Exists Then
                de.dType = DirEntryType.DET_DIRECTORY
                de.lSize = 0
                de.sDate = Format(di.CreationTime, DATE_FORMAT)
                de.fullpath = de.fullpath & Path.DirectorySeparatorChar
            Else
                de.dType = DirEntryType.DET_FILE
                de.lSize = FileLen(targetFile)
                de.sDate = Format(FileDateTime(targetFile), DATE_FORMAT)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Appends one entry per shell verb to the parallel actions and captions arrays, growing both
    ''' by one each time, so index i of one always matches index i of the other.
    ''' </summary>
    Private Sub GetShellActions(ByRef de As DirEntry, ByRef actions() As String, ByRef captions() As String)

        Dim ext As String
        Dim i As Integer
        Dim classKey As RegistryKey
        Dim typeKey As RegistryKey
        Dim regType As String
        Dim shellKey As RegistryKey
        Dim subKeys() As String
        Dim tokens() As String
        Dim actionKey As RegistryKey

        Try

            ext = ""
            ' Files are looked up by the text after the last dot of the full path, and folders,
            ' special folders and drives by the "Folder" class.
            If de.dType = DirEntryType.DET_FILE Then
                tokens = de.fullpath.Split(New [Char]() {"."c})
                ' Exit Sub inside the Try still runs the Finally block, so a file without an
                ' extension still receives the edit entry.
                If UBound(tokens) = 0 Then
                    Exit Sub
                Else
                    ext = "." & LCase(tokens(UBound(tokens)))
                End If
            ElseIf de.dType = DirEntryType.DET_DIRECTORY Or de.dType = DirEntryType.DET_MY_DOCUMENTS _
            Or de.dType = DirEntryType.DET_DESKTOP Or de.dType = DirEntryType.DET_DRIVE Then
                ext = "Folder"
            End If

            classKey = Registry.ClassesRoot.OpenSubKey(ext, False)
            If classKey Is Nothing Then
                Exit Sub
            End If

            regType = CType(classKey.GetValue(Nothing), String)
            If regType Is Nothing Then
                Exit Sub
            End If

            typeKey = Registry.ClassesRoot.OpenSubKey(regType, False)
            If typeKey Is Nothing Then
                Exit Sub
            End If

            shellKey = typeKey.OpenSubKey("shell")
            If shellKey Is Nothing Then
                Exit Sub
            End If

            ' Verbs are the subkey names under the class's shell key; "printto" and "runas" are
            ' skipped, and the comparison is case-sensitive.
            subKeys = shellKey.GetSubKeyNames()
            For i = 0 To UBound(subKeys)
                If subKeys(i) <> "printto" Then
                    If subKeys(i) <> "runas" Then
                        actionKey = shellKey.OpenSubKey(subKeys(i), False)
                        If actions Is Nothing Then
                            ReDim actions(0)
                            ReDim captions(0)
                        Else
                            ReDim Preserve actions(UBound(actions) + 1)
                            ReDim Preserve captions(UBound(captions) + 1)
                        End If
                        actions(UBound(actions)) = subKeys(i)
                        ' The caption comes from the verb key's default value, then from a
                        ' resource named by the lowercased verb, then from the verb with its first
                        ' letter in upper case, e.g. "open" becomes "Open".
                        captions(UBound(captions)) = CType(actionKey.GetValue(Nothing), String)
                        If captions(UBound(captions)) = "" Then
                            captions(UBound(captions)) = ResMan.GetString(LCase(subKeys(i)))
                        End If
                        If captions(UBound(captions)) = "" Then
                            captions(UBound(captions)) = UCase(Mid(subKeys(i), 1, 1)) & Mid(subKeys(i), 2)
                        End If
                    End If
                End If
            Next

        Catch cex As COMException
            ' COM errors are reworded by TranslateXceedMsg using their error code; other errors
            ' show the raw message.
            MsgBox(ResMan.GetString("ExceptionMsg") & vbCrLf & TranslateXceedMsg(cex.Message, cex.ErrorCode), MsgBoxStyle.Critical, "")
        Catch ex As Exception
            MsgBox(ResMan.GetString("ExceptionMsg") & vbCrLf & ex.Message, MsgBoxStyle.Critical, "")
        Finally
            ' Files always end with the "<EDIT>" action, added in Finally so it is present even
            ' after an early exit or an error.
            If de.dType = DirEntryType.DET_FILE Then
                If actions Is Nothing Then
                    ReDim actions(0)
                    ReDim captions(0)
                Else
                    ReDim Preserve actions(UBound(actions) + 1)
                    ReDim Preserve captions(UBound(captions) + 1)
                End If
                actions(UBound(actions)) = "<EDIT>"
                captions(UBound(captions)) = ResMan.GetString("editnotepad")
            End If
        End Try

    End Sub

    Private Sub pbLocalStyleListXP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbLocalStyleListXP.Click

        ' The check marks are updated from the current view before the menu opens, so exactly the
        ' active view is ticked.
        mnuLocalLargeIcons.Checked = (lvwLocal.View = View.LargeIcon)
        mnuLocalSmallIcons.Checked = (lvwLocal.View = View.SmallIcon)
        mnuLocalList.Checked = (lvwLocal.View = View.List)
        mnuLocalDetails.Checked = (lvwLocal.View = View.Details)

        ' The menu is placed at the button's lower left corner, so it drops down just below the
        ' button.
        mnuLocalStyleList.Show( _
                pbLocalStyleListXP, _
                New System.Drawing.Point(0, pbLocalStyleListXP.Height))


    End Sub

    Private Sub pbRemoteStyleListXP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles pbRemoteStyleListXP.Click

        ' As on the local side, the check marks match the current remote view before the menu
        ' opens below its button.
        mnuRemoteLargeIcons.Checked = (lvwRemote.View = View.LargeIcon)
        mnuRemoteSmallIcons.Checked = (lvwRemote.View = View.SmallIcon)
        mnuRemoteList.Checked = (lvwRemote.View = View.List)
        mnuRemoteDetails.Checked = (lvwRemote.View = View.Details)

        mnuRemoteStyleList.Show( _
                pbRemoteStyleListXP, _
                New System.Drawing.Point(0, pbRemoteStyleListXP.Height))

    End Sub

    Private Sub mnuLocalLargeIcons_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuLocalLargeIcons.Click

        lvwLocal.View = View.LargeIcon
    End Sub

    Private Sub mnuLocalSmallIcons_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuLocalSmallIcons.Click

        lvwLocal.View = View.SmallIcon
    End Sub

    Private Sub mnuLocalList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuLocalList.Click

        lvwLocal.View = View.List
    End Sub

    Private Sub mnuLocalDetails_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuLocalDetails.Click

        lvwLocal.View = View.Details
    End Sub

    Private Sub mnuRemoteLargeIcons_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRemoteLargeIcons.Click

        lvwRemote.View = View.LargeIcon
    End Sub

    Private Sub mnuRemoteSmallIcons_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRemoteSmallIcons.Click

        lvwRemote.View = View.SmallIcon
    End Sub

    Private Sub mnuRemoteList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRemoteList.Click

        lvwRemote.View = View.List
    End Sub

    Private Sub mnuRemoteDetails_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRemoteDetails.Click

        lvwRemote.View = View.Details
    End Sub

    Private Sub mnuRemoteGoto_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles mnuRemoteGoto.Click
        Dim s As String

        ' The prompt starts with the current remote folder; an empty reply, which includes
        ' pressing Cancel, leaves the folder unchanged.
        s = InputBox(ResMan.GetString("gotoPrompt"), ResMan.GetString("gotoTitle"), cboRemoteDir.Text)
        If s = "" Then
            Exit Sub
        End If

        AttemptRemoteDirChange(s)
        GiveRemoteFocus()

    End Sub

End Class
