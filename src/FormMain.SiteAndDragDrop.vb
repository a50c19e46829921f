Option Strict Off
Option Explicit On

Imports System.Globalization
Imports System.IO
Imports System.Threading


Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

#Region "EventHandlers"
    Private Sub lvwRemote_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvwRemote.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                Me.mnuRemoteRename_Click(Nothing, Nothing)
            Case Keys.F5
                Me.mnuRemoteRefresh_Click(Nothing, Nothing)
            Case Keys.Enter
                Me.lvwRemote_DoubleClick(sender, New System.EventArgs)
            Case Keys.Delete
                Me.mnuRemoteDelete_Click(sender, New System.EventArgs)
        End Select
    End Sub

    Private Sub mnuConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConnect.Click
        ' The list index starts at 0, while g_connections is indexed from 1 here.
        Me.EstablishConnection(CType( _
                g_connections.Item(Me.lvwRemote.SelectedItems.Item( _
                    0).Index + 1), FtpConnection), False, True)
    End Sub

    Private Sub mnuNewConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles mnuNewConnection.Click
        Me.AddConnection()
    End Sub

    Private Sub mnuDeleteConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles mnuDeleteConnection.Click
        Me.RemoveSelectedConnection()
    End Sub

    Private Sub mnuPropertiesConnection_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles mnuPropertiesConnection.Click
        Me.EditConnectionProperties()
    End Sub

    Private Sub lvwLocal_BeforeLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) _
            Handles lvwLocal.BeforeLabelEdit
        ' cancel the edit if the item is not a directory or a file
        Dim dirEn As DirEntry = _
        CType(Me.lvwLocal.Items(e.Item).Tag, DirEntry)
        If dirEn.dType <> DirEntryType.DET_DIRECTORY And dirEn.dType <> DirEntryType.DET_FILE Then
            e.CancelEdit = True
            Return
        End If
    End Sub

    Private Sub lvwLocal_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) _
            Handles lvwLocal.AfterLabelEdit
        ' Only the program starts an edit (Rename, F2, New dir), so that a click never does.
        Me.lvwLocal.LabelEdit = False
        ' an item without text is a new directory the user has just named.
        ' Create it; if that fails, remove the item.
        Dim it As ListViewItem = Me.lvwLocal.Items(e.Item)
        Dim dirEn As DirEntry = CType(it.Tag, DirEntry)
        Dim s As String
        If it.Text = "" Then
            If e.Label = "" Then
                ' the label is empty; cancel making the new directory and return
                e.CancelEdit = True
                Me.lvwLocal.Items.RemoveAt(it.Index)
                Return
            End If
            ' "<DESKTOP>" is not a real folder and is mapped to the desktop directory. Any other
            ' CurrentDir is joined to the label with no separator, so it has to end with "\".
            If Me.LmSystemCombo1.CurrentDir = "<DESKTOP>" Then
                s = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory) & Path.DirectorySeparatorChar
            Else
                s = Me.LmSystemCombo1.CurrentDir
            End If
            s = s & e.Label
            Try
                MkDir(s)
                dirEn.filename = e.Label
                ' Directory entries keep a trailing "\" in fullpath. The rename branch below
                ' relies on it to rebuild the parent path and to decide whether to re-append the
                ' "\".
                dirEn.fullpath = s & Path.DirectorySeparatorChar
                it.Tag = dirEn
                it.Selected = True
                Me.lvwLocal.Focus()
            Catch ex As System.Exception
                MsgBox(ResMan.GetString("MkDirFailed"), MsgBoxStyle.Exclamation)
                e.CancelEdit = True
                Me.lvwLocal.Items.RemoveAt(it.Index)
            End Try
        Else
            If e.Label = "" Or it.Text = e.Label Then
                ' didn't change the name of an existing item. Cancel the edit.
                e.CancelEdit = True
                Return
            End If
            ' Could be renaming a file or a directory.
            Dim bRefresh As Boolean = False
            Dim oldFi, newFi As FileInfo
            Try
                ' Cuts off the name and the one character before it. A directory path ends with
                ' "\": "C:\site\img\" (12) minus "img" (3) minus 1 leaves "C:\site\". A file path
                ' "C:\site\a.htm" (13) minus 5 minus 1 leaves "C:\site", and the next line adds
                ' the "\".
                Dim newPath As String = Mid(dirEn.fullpath, 1, Len(dirEn.fullpath) - Len(dirEn.filename) - 1)
                If Mid(newPath, Len(newPath), 1) <> Path.DirectorySeparatorChar Then newPath = newPath & Path.DirectorySeparatorChar
                newPath = newPath & e.Label
                oldFi = New FileInfo(dirEn.fullpath)
                newFi = New FileInfo(newPath)
                ' if new filename is different than old filename with regards to directories, then
                ' refresh local files
                If (InStr(e.Label, "\") <> 0) Or (InStr(e.Label, "/") <> 0) Then bRefresh = True
                Rename(dirEn.fullpath, newPath)
                dirEn.filename = e.Label
                If Mid(dirEn.fullpath, Len(dirEn.fullpath), 1) = Path.DirectorySeparatorChar Then
                    dirEn.fullpath = newPath & Path.DirectorySeparatorChar
                Else
                    dirEn.fullpath = newPath
                End If
                it.Tag = dirEn
            Catch ex As System.Exception
                MsgBox(ResMan.GetString("RenameFailed"), MsgBoxStyle.Exclamation)
                e.CancelEdit = True
            End Try
            ' If a FileInfo constructor threw, one of these is still Nothing and the extension
            ' check is skipped.
            If Not oldFi Is Nothing And Not newFi Is Nothing Then
                If oldFi.Extension <> newFi.Extension Then bRefresh = True
            End If
            If bRefresh Then Me.RefreshLocalFiles()
        End If
    End Sub

    Private Sub lvwRemote_AfterLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) _
        Handles lvwRemote.AfterLabelEdit
        Dim i As Integer
        ' As in lvwLocal_AfterLabelEdit, only the program starts an edit.
        Me.lvwRemote.LabelEdit = False
        Dim lvit As ListViewItem = Me.lvwRemote.Items(e.Item)
        If e.Label = "" Or lvit.Text = e.Label Then
            ' wasn't renaming an existing file. Cancel edit.
            e.CancelEdit = True
            Return
        End If
        Dim bRefresh As Boolean = False
        ' does the new file name already exist ?
        For i = 0 To Me.lvwRemote.Items.Count - 1
            If Me.lvwRemote.Items(i).Text = e.Label _
                And Not Me.lvwRemote.Items(i).Focused Then
                MsgBox(ResMan.GetString("fileExists"), MsgBoxStyle.Exclamation)
                e.CancelEdit = True
                Return
            End If
        Next
        Try
            Dim bPathChanged As Boolean = False
            ' Cleared again in Finally, whether the rename succeeds or throws.
            Me.FtpOperationInProgress = True
            Me.LogFtpOperation(ResMan.GetString("RenamingRemoteItem") & " " & _
                Me.lvwRemote.FocusedItem.Text & " " & _
                ResMan.GetString("To") & " " & e.Label & "...")
            If (InStr(e.Label, "\") <> 0) Or (InStr(e.Label, "/") <> 0) Then bPathChanged = True
            Me.AxXceedFtp1.RenameFile(Me.lvwRemote.FocusedItem.Text, e.Label)
            Dim dirEn As DirEntry = _
            CType(lvit.Tag, DirEntry)
            Dim oldExtension, newExtension As String
            Dim iIndexDotOld, iIndexDotNew As Integer
            If dirEn.dType <> DirEntryType.DET_FILE Then
                oldExtension = ""
                newExtension = ""
            Else
                iIndexDotOld = InStrRev(Me.lvwRemote.FocusedItem.Text, ".")
                iIndexDotNew = InStrRev(e.Label, ".")
                ' Exactly one of the two names has a dot. These two differing values make the
                ' extension count as changed.
                If (iIndexDotOld = 0 Or iIndexDotNew = 0) And (iIndexDotOld <> 0 Or iIndexDotNew <> 0) Then
                    oldExtension = "z"
                    newExtension = "zzz"
                ElseIf iIndexDotOld > 0 And iIndexDotNew > 0 Then
                    ' Mid from the last dot keeps the dot: "index.htm" gives ".htm".
                    oldExtension = Mid(Me.lvwRemote.FocusedItem.Text, iIndexDotOld)
                    newExtension = Mid(e.Label, iIndexDotNew)
                Else
                    oldExtension = ""
                    newExtension = ""
                End If
            End If

            dirEn.filename = e.Label
            dirEn.fullpath = e.Label        'don't prepend directory.
            lvit.Tag = dirEn
            If newExtension <> oldExtension Then  'if the extension changed,
                'maybe a different ShellExtension would apply to the item. so, a refresh is needed.
                bPathChanged = True
            End If
            ' The refresh runs from TimerRefreshRemote after this handler has returned and the
            ' label edit has finished, instead of rebuilding the list during the edit.
            If bPathChanged Then TimerRefreshRemote.Enabled = True
        Catch ex As System.Exception
            MsgBox(ResMan.GetString("RenameFailed"), MsgBoxStyle.Exclamation)
            e.CancelEdit = True
        Finally
            Me.FtpOperationInProgress = False
        End Try
        lvit.Selected = True
        Me.lvwRemote.Focus()
    End Sub

    Private Sub TimerRefreshRemote_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerRefreshRemote.Tick
        ' Disabled first so that each request causes exactly one refresh.
        Me.TimerRefreshRemote.Enabled = False
        Try
            Me.RefreshRemoteFiles()
        Catch
            MsgBox(ResMan.GetString("RemoteListingFailed"), MsgBoxStyle.Critical)
        End Try
    End Sub

    '************************************************************************************
    ' ShellExtension code for remote files
    '************************************************************************************
    Private Sub mnuRemoteFiles_Popup(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoteFiles.Popup
        Me.CheckControlContext()
        ' Static, so it is captured on the first popup only, before any shell action items exist.
        ' It therefore holds the number of fixed menu items.
        Static nNbInitialControls As Integer = 0
        Dim nInitialIndex As Integer 'the index of the item right after Open in the context menu
        If nNbInitialControls = 0 Then nNbInitialControls = Me.mnuRemoteFiles.MenuItems.Count
        nInitialIndex = Me.mnuRemoteOpen.Index + 1
        ' first remove any added menu items.
        While Me.mnuRemoteFiles.MenuItems.Count > nNbInitialControls
            ' Added items sit together right after Open. Removing at the same index repeatedly
            ' deletes all of them and none of the fixed items.
            Me.mnuRemoteFiles.MenuItems.RemoveAt(nInitialIndex)
        End While
        Me.mnuRemoteOpen.Visible = False
        Me.mnuActionsSepRemote.Visible = False

        If Me.lvwRemote.SelectedIndices.Count <> 1 Then Exit Sub
        Dim fileEn As DirEntry
        fileEn = CType(Me.lvwRemote.FocusedItem.Tag, DirEntry)
        If fileEn.dType <> DirEntryType.DET_FILE Then Exit Sub
        fileEn.fullpath = fileEn.filename   'for shellaction list.

        Dim clauses() As String
        Dim verbList() As String
        Me.GetShellActions(fileEn, clauses, verbList)
        ' With no actions, the separator stays hidden.
        If clauses Is Nothing Then Exit Sub
        Me.mnuActionsSepRemote.Visible = True
        Dim i As Integer
        For i = 0 To UBound(clauses)
            Dim mnuItem As MenuItem = New MenuItem(verbList(i), AddressOf Me.OnShellActionRemoteClick)
            'add each shell action menu item after the "open with" separator and before ours.
            Me.mnuRemoteFiles.MenuItems.Add(nInitialIndex, mnuItem)
            nInitialIndex = nInitialIndex + 1
        Next
    End Sub

    Private Sub OnShellActionRemoteClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim clauses() As String
        Dim verbList() As String
        Dim i As Integer
        Dim currentMenuItem As MenuItem
        currentMenuItem = CType(sender, MenuItem)

        Dim fileEn As DirEntry
        fileEn = CType(Me.lvwRemote.FocusedItem.Tag, DirEntry)
        fileEn.fullpath = fileEn.filename
        Me.GetShellActions(fileEn, clauses, verbList)
        ' The clicked item is matched by its text against a freshly fetched action list. Every
        ' action with that verb is executed.
        For i = 0 To UBound(clauses)
            If verbList(i) = currentMenuItem.Text Then
                Me.ExecuteShellAction(fileEn, clauses(i), False)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Splits a second count into hours, minutes and seconds by integer division. For example,
    ''' 3700 s gives 1 h, then 100 \ 60 gives 1 min, leaving 40 s. Each part is clamped to 0..59.
    ''' More than 59 hours returns hours = -1, which callers show as not available.
    ''' </summary>
    Private Sub DistributeSeconds(ByVal nbSeconds As Integer, ByRef hours As Integer, ByRef minutes As Integer, ByRef seconds As Integer)
        hours = nbSeconds \ 3600
        minutes = (nbSeconds - (hours * 3600)) \ 60
        seconds = nbSeconds - (hours * 3600) - (minutes * 60)
        If hours < 0 Then hours = 0
        If minutes < 0 Then minutes = 0
        If seconds < 0 Then seconds = 0
        If hours > 59 Then
            hours = -1
        End If
        If minutes > 59 Then minutes = 59
        If seconds > 59 Then seconds = 59
    End Sub

    Private Sub AxXceedFtp1_FileTransferStatus(ByVal sender As Object, _
            ByVal e As AxXceedFtpLib.DXceedFtpEvents_FileTransferStatusEvent) Handles AxXceedFtp1.FileTransferStatus
        ' The culture is set on every event, so the numbers and texts built below follow
        ' m_cultureInfo.
        Thread.CurrentThread.CurrentCulture = m_cultureInfo
        Thread.CurrentThread.CurrentUICulture = m_cultureInfo
        'current progress is always updated.
        If e.lBytesTransferred > m_currentFileSize Then
            ' we sometimes get a bigger file size than we get in TransferStart event
            m_currentFileSize = e.lBytesTransferred
        End If
        ' basic error checking, could happen the total progress was less than the current
        ' file progress. This is because currently only files in the root directory
        ' of the web site are taken into account when setting the progress max value.
        If m_totalTransfered + e.lBytesTransferred > m_frmProgress.pbAll.Maximum Then
            ' The overall bar is widened rather than given a value past its end.
            ' ProgressBar.Maximum is an Integer, so a total beyond Integer.MaxValue (about 2 GB)
            ' cannot be converted here.
            m_frmProgress.pbAll.Maximum = _
            CType(m_totalTransfered + e.lBytesTransferred, Integer)
        End If
        m_frmProgress.lblCurrentBytes.Text = FormatBigNum(e.lBytesTransferred) & " / " & _
        FormatBigNum(m_currentFileSize) & "  (" & _
        FormatBigNum(If(m_currentFileSize = 0, 100, CType(e.lBytesTransferred / m_currentFileSize * 100, Integer))) & "%)"
        m_frmProgress.lblAllBytes.Text = FormatBigNum(m_totalTransfered + e.lBytesTransferred) & " / " _
        & FormatBigNum(m_frmProgress.pbAll.Maximum) & "  (" & _
        FormatBigNum(CType(((m_totalTransfered + e.lBytesTransferred) / m_frmProgress.pbAll.Maximum) * 100, Integer)) _
        & "%)"


        ' The estimates are refreshed at most every 2000 ms. They are also refreshed on the first
        ' event, while nothing has been counted yet, so the labels fill in at once.
        If GetTickCount - m_lastUpdate > 2000 _
            Or (m_totalTransfered = 0 And m_frmProgress.pbCurrent.Value = 0) Then
            'speed and time needs to be updated. Same as above, estimated time
            'and tranfer speed aren't estimated very accurately as we're working with files
            'only.
            Dim lngCurrentRemaining As Long
            Dim lngAllRemaining As Long
            Dim lngAvgSpeed As Long
            Dim AllSecs As Long
            Dim AllMins As Long
            Dim AllHours As Long
            Dim CurrentSecs As Long
            Dim CurrentMins As Long
            Dim CurrentHours As Long
            ' average speed. Need to avoid divide by zero below.
            'see declaration of m_totalTransfered / m_currentFileSize
            lngAvgSpeed = CLng((m_totalTransfered + m_frmProgress.pbCurrent.Value) / (Math.Max(GetTickCount() - m_transferStart, 1) / 1000))
            ' At 1 B/s every remaining byte counts as one second. So 300,000 bytes left becomes
            ' about 83 hours, and DistributeSeconds reports it as not available.
            If lngAvgSpeed = 0 Then lngAvgSpeed = 1
            m_frmProgress.lblCurrentSpeed.Text = CInt(e.lBytesPerSecond / 1024) & " " & ResMan.GetString("KBS")
            m_frmProgress.lblAvgSpeed.Text = CInt(lngAvgSpeed / 1024) & " " & ResMan.GetString("KBS")
            lngAllRemaining = m_frmProgress.pbAll.Maximum - (m_totalTransfered + e.lBytesTransferred)
            ' For example, 5,000,000 bytes left at 200,000 B/s gives 25 seconds.
            Me.DistributeSeconds(CInt(lngAllRemaining / lngAvgSpeed), AllHours, AllMins, AllSecs)
            If AllHours = -1 Then
                m_frmProgress.lblAllTime.Text = ResMan.GetString("NA")
            Else
                m_frmProgress.lblAllTime.Text = AllHours & " " & ResMan.GetString("Hours") & "  " & AllMins & " " & ResMan.GetString("Minutes") & "  " & AllSecs & " " & ResMan.GetString("Seconds")
            End If
            lngCurrentRemaining = m_currentFileSize - e.lBytesTransferred
            Me.DistributeSeconds(CInt(lngCurrentRemaining / lngAvgSpeed), CurrentHours, CurrentMins, CurrentSecs)
            If CurrentHours = -1 Then
                m_frmProgress.lblCurrentTime.Text = ResMan.GetString("NA")
            Else
                m_frmProgress.lblCurrentTime.Text = CurrentHours & " " & ResMan.GetString("Hours") & "  " & CurrentMins & " " & ResMan.GetString("Minutes") & "  " & CurrentSecs & " " & ResMan.GetString("Seconds")
            End If

            m_lastUpdate = GetTickCount()
        End If
        'update the progres bar values. This is fast and should't be punishing speed.
        m_frmProgress.pbCurrent.Maximum = CInt(m_currentFileSize)
        m_frmProgress.pbCurrent.Value = e.lBytesTransferred
        m_frmProgress.pbAll.Value = _
        CInt(m_totalTransfered + e.lBytesTransferred)
    End Sub

#Region " Site Uploading"
    Private Sub UploadSite(ByVal paramPath As String, ByVal paramDate As String, _
    ByVal paramTime As String, ByVal fromCmdLine As Boolean)
        ' Uploads a whole web site. Modified files are recognized according to their
        ' last modification date.
        Dim ConnectionEstablished As Boolean
        Dim dir() As String
        Dim dirs() As String
        Dim fileCount As Integer
        Dim d As FormUploadSite = New FormUploadSite(Me, fromCmdLine)
        d.LoadConnections()
        ' With no saved connection the user is asked to add one. If there is still none, nothing
        ' is uploaded.
        If g_connections.Count = 0 Then
            Me.AddConnection()
            If g_connections.Count = 0 Then
                Exit Sub
            End If
        End If
        If paramPath <> "" Then ' value of paramPath set when starting a site upload
            ' from the start menu for example.
            d.txtSourceDir.Text = paramPath
        End If
        If paramDate <> "" And paramTime <> "" Then
            ' This will be the case if the site is being uploaded from
            ' the Start Menu
            d.dtDate.Value = CType(paramDate, DateTime)
            ' Year value does not matter, only time. Because we have to pass a valid
            ' datetime to CType, we must pass a valid Year value. 2000 will do the trick.
            d.dtTime.Value = CType("01-01-2000 " & paramTime, DateTime)
        Else
            d.LoadPreviousDateTime()
        End If

        Try
            ' The dialog is shown again until a connection succeeds. Cancel leaves through
            ' Finally, which disposes the dialog.
            Do
                d.ShowDialog()
                If d.blnOkPressed = False Then
                    Exit Sub
                End If
                Dim currentEntry As FtpConnection = _
                CType(g_connections.Item(d.cboConnections.SelectedIndex + 1), FtpConnection)
                ' Because this is a separate object, setting remoteDir and localDir for this
                ' upload leaves the saved entry unchanged.
                Dim selectedEntry As New FtpConnection() ' a copy of the connection entry.
                selectedEntry.entryName = currentEntry.entryName
                selectedEntry.hostName = currentEntry.hostName
                selectedEntry.passiveMode = currentEntry.passiveMode
                selectedEntry.password = currentEntry.password
                selectedEntry.port = currentEntry.port
                selectedEntry.startPage = currentEntry.startPage
                selectedEntry.useFirewall = currentEntry.useFirewall
                selectedEntry.username = currentEntry.username
                selectedEntry.remoteDir = d.txtDestDir.Text
                selectedEntry.localDir = ""
                If CurrentlyConnected() Then Disconnect(False, False)
                ConnectionEstablished = Me.EstablishConnection(selectedEntry, True, True)
            Loop Until ConnectionEstablished
            ' Only a modified-files upload sets m_siteUploadDate, in the form "yyyy-MM-dd
            ' HH:mm:ss". Finally resets it to empty after the upload or on error.
            If Not d.radAllFiles.Checked = True Then
                ' we have a modified web site. Pass the necessary dates
                ' for file recognition.
                Me.m_siteUploadDate = Format(d.dtDate.Value, "yyyy-MM-dd") & " " & Format(d.dtTime.Value, "HH:mm:ss")
                Me.m_checkForStartPage = False
            Else
                Me.m_checkForStartPage = True
            End If

            ' Files come first and folders are appended after them. For example, 3 files and 2
            ' folders give an array of 5, with the folders at indices 3 and 4.
            dirs = Directory.GetDirectories(d.txtSourceDir.Text)
            dir = Directory.GetFiles(d.txtSourceDir.Text)
            fileCount = dir.Length
            ReDim Preserve dir(dir.Length + dirs.Length - 1)
            dirs.CopyTo(dir, fileCount)
            Dim colCurrent As Collection = CreateDirEntryCollectionFromFilenames(dir)
            If Me.RemoteUploadFiles(colCurrent) Then
                MsgBox(ResMan.GetString("uploadSiteDone"), MsgBoxStyle.Information)
            End If

        Finally
            Me.m_siteUploadDate = ""
            d.Dispose()
        End Try
    End Sub

    Private Sub mnuUploadSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
            Handles mnuUploadSite.Click
        Me.UploadSite("", "", "", False)
    End Sub
#End Region

#Region " Site cleaning "
    Private Sub CleanSite()
        Dim d As New FormCleanSite(Me)
        Dim ConnectionEstablished As Boolean
        d.LoadConnections()
        If g_connections.Count = 0 Then
            Me.AddConnection()
            If g_connections.Count = 0 Then
                Exit Sub
            End If
        End If
        d.LoadPreviousDateTime()
        If Me.CurrentlyConnected() Then
            ' FindString returns -1 when the name is not listed, which leaves no connection
            ' selected.
            d.cboConnections.SelectedIndex = d.cboConnections.FindString(Me.m_currentCon.entryName)
        End If
        Try
            Do
                d.ShowDialog()
                If d.blnOkPressed = False Then
                    Exit Sub
                End If
                Dim currentEntry As FtpConnection = _
                CType(g_connections.Item(d.cboConnections.SelectedIndex + 1), FtpConnection)
                Dim selectedEntry As New FtpConnection() ' a copy of the connection entry.
                selectedEntry.entryName = currentEntry.entryName
                selectedEntry.hostName = currentEntry.hostName
                selectedEntry.passiveMode = currentEntry.passiveMode
                selectedEntry.password = currentEntry.password
                selectedEntry.port = currentEntry.port
                selectedEntry.startPage = currentEntry.startPage
                selectedEntry.useFirewall = currentEntry.useFirewall
                selectedEntry.username = currentEntry.username
                selectedEntry.remoteDir = d.txtDestDir.Text
                If CurrentlyConnected() Then Disconnect(False, False)
                ConnectionEstablished = Me.EstablishConnection(selectedEntry, True, True)
            Loop Until ConnectionEstablished
            Dim ind As Integer

            For ind = 0 To Me.lvwRemote.Items.Count - 1
                Me.lvwRemote.Items(ind).Selected = True
            Next
            If d.radAllFiles.Checked Then
                Me.DeleteRemoteFiles(Nothing)
            Else
                Me.DeleteRemoteFiles(Format(d.dtDate.Value, "yyyy-MM-dd") & " " & Format(d.dtTime.Value, "HH:mm:ss"))
            End If
        Finally
            d.Dispose()
        End Try
    End Sub

    Private Sub mnuCleanSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuCleanSite.Click
        CleanSite()
    End Sub

#End Region

#Region " Drag and Drop "
    Private Sub lvwLocal_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lvwLocal.DragEnter
        ' The text marker is set only by drags started in lvwRemote, so other text drops are
        ' refused. A drop onto the "<MY.COMPUTER>" view is refused too.
        If e.Data.GetDataPresent(DataFormats.Text) And e.Data.GetData(DataFormats.Text, True) = "DALSATIX.DOWNLOAD" _
                    And Me.LmSystemCombo1.CurrentDir <> "<MY.COMPUTER>" Then
            ' the text is a hidden format set when dragging from the remote list.
            ' This is for the drop to be accepted only if it is triggered
            ' from our app. In which case we should start the download process.
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub lvwLocal_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lvwLocal.DragDrop
        Me.butDownloadXP.Enabled = False
        Me.butUploadXP.Enabled = False
        ' Simulates the clicking on the download button.
        mnuRemoteDownload_Click(Nothing, Nothing)
    End Sub

    Private Sub lvwRemote_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lvwRemote.DragEnter
        ' deny drop if we can't handle it or if we are not connected
        If CurrentlyConnected() = False Then e.Effect = DragDropEffects.None : Exit Sub
        If e.Data.GetDataPresent(DataFormats.FileDrop) Or ( _
                (e.Data.GetDataPresent(DataFormats.Text)) _
                And (e.Data.GetData(DataFormats.Text, True) = "DALSATIX.UPLOAD")) Then
            e.Effect = DragDropEffects.Copy
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub lvwRemote_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles lvwRemote.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            ' files dropped from outside the application.
            Dim fileCollection As Collection = CreateDirEntryCollectionFromFilenames(CType(e.Data.GetData(DataFormats.FileDrop), String()))
            ' The files are handed over through colRemoteDrop and the timer, so DragDrop
            ' returns before the upload starts.
            Me.colRemoteDrop = fileCollection
            Me.TimerRemoteDrop.Enabled = True
        Else
            ' A drag from lvwLocal carries only the marker text, so the files are taken from the
            ' current lvwLocal selection.
            Dim selection As Collection = CopySelectedIndexCollection(Me.lvwLocal.SelectedIndices)
            Dim i As Integer
            Dim co As New Collection()
            For i = 1 To selection.Count
                Dim fileEn As DirEntry = CType(Me.lvwLocal.Items(CInt(selection.Item(i))).Tag, DirEntry)
                co.Add(fileEn)
            Next
            Me.colRemoteDrop = co
            Me.TimerRemoteDrop.Enabled = True
        End If
    End Sub

    Private Sub lvwLocal_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles lvwLocal.ItemDrag
        ' if selection is none of a directory (ie'. user selected the directory dotdot), don't allow
        ' user to do the drag.
        If Me.LocalSelection = LMFTP_SELECTION_TYPE.NONE Or Not (Me.CurrentlyConnected) Then Exit Sub
        Me.lvwLocal.DoDragDrop("DALSATIX.UPLOAD", DragDropEffects.Copy)
    End Sub

    'start dragging the remote files.
    Private Sub lvwRemote_ItemDrag(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemDragEventArgs) Handles lvwRemote.ItemDrag
        If Me.RemoteSelection = LMFTP_SELECTION_TYPE.NONE Or Not (Me.CurrentlyConnected) Then Exit Sub
        Me.lvwRemote.DoDragDrop("DALSATIX.DOWNLOAD", DragDropEffects.Copy)
    End Sub

#End Region

#Region " Disconnect button XP"
    Private Sub butDisconnectXP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butDisconnectXP.Click
        Me.Disconnect(g_ftpConfig.confirmDisconnect <> 0, False)
    End Sub
#End Region

    Private Sub MsgBoxDisconnected()
        ' Handles the case when we are transfering files, progress form
        ' opened, and connection lost.
        Dim owner As IWin32Window = Me
        ' While the progress form is showing, it owns the message box, so the message appears
        ' above it. m_frmProgress must already exist when this is called.
        If m_frmProgress.Visible Then owner = Me.m_frmProgress
        MessageBox.Show(owner, _
                        ResMan.GetString("ConnectionLost"), "", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub
#End Region
End Class
