' Keeps the main window's connection side in step with its state. It restores the saved window
' layout and connection list at startup, and can start a site upload from command-line arguments.
' It runs the add, edit, remove and connect commands on the saved connections. CheckControlContext
' is the hub: selection changes, connection changes and the other routines call it to recompute
' the Enabled state of every menu item and toolbar button. The remote list shows either the saved
' connections (root view, m_atRootRemote) or the server's files. While it shows connections, list
' item N matches item N+1 of the 1-based g_connections collection.
Option Strict Off
Option Explicit On
Imports System.Drawing.Imaging
Imports Microsoft.Win32
Imports System.IO
Imports System.ComponentModel
Imports System.Text

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------------------------
    ' Routine:  CheckControlContext
    ' In:
    '-------------------------------------------------------------------------------

    Private Sub CheckControlContext()
        ' Recomputes every command's Enabled state from four inputs read once: connected, transfer
        ' running, and the local and remote selection kinds. It also falls back to the connection
        ' list when the server has dropped the link.
        Dim bConnected As Boolean
        Dim bOperationInProgress As Boolean
        Dim iLocalSelected As LMFTP_SELECTION_TYPE
        Dim iRemoteSelected As LMFTP_SELECTION_TYPE

        ' A connection object still exists but is no longer connected, so the server closed it.
        ' Warn the user once, then clear the object so the nested CheckControlContext called by
        ' SwitchToRootRemote skips this block.
        If Not (m_currentCon Is Nothing) And Not CurrentlyConnected() Then
            'close connection if disconnected by server 
            If Me.InvokeRequired Then
                ' The check can run off the UI thread, so the message box is marshalled onto it.
                Me.Invoke(New MsgDisconnectedDelegate(AddressOf MsgBoxDisconnected))
            Else
                MsgBoxDisconnected()
            End If
            m_currentCon = Nothing
            StatusBarPanel2.Text = ResMan.GetString("NotConnected")
            SwitchToRootRemote()
            RefreshRemoteFiles()
        End If
        ' Covers leaving a remote folder view without an active connection. SwitchToRootRemote
        ' sets m_atRootRemote before calling back here, so this branch does not recurse again.
        If m_currentCon Is Nothing And Not m_atRootRemote Then
            StatusBarPanel2.Text = ResMan.GetString("NotConnected")
            SwitchToRootRemote()
            RefreshRemoteFiles()
        End If

        ' Snapshot the state once, so every rule below sees the same values even if the transfer
        ' flag or connection changes during the update.
        iLocalSelected = LocalSelection()
        iRemoteSelected = RemoteSelection()
        bOperationInProgress = FtpOperationInProgress
        bConnected = CurrentlyConnected()

        If bConnected = True Then
            mnuConnectionConnect.Text = ResMan.GetString("Disconnect")
        Else
            mnuConnectionConnect.Text = ResMan.GetString("Connect")
        End If

        ' Multi-select is allowed only for remote files. The root view lists connections, and only
        ' one of those can be selected at a time.
        If bConnected = True Then
            lvwRemote.MultiSelect = True
        Else
            lvwRemote.MultiSelect = False
        End If

        ' Upload needs a real folder rather than the computer pseudo-entry, a live connection, no
        ' running transfer and at least one selected local item.
        mnuLocalUpload.Enabled = LmSystemCombo1.CurrentDir <> "<MY.COMPUTER>" And bConnected And Not bOperationInProgress And iLocalSelected <> LMFTP_SELECTION_TYPE.NONE
        mnuLocalRefresh.Enabled = True
        mnuLocalDelete.Enabled = LmSystemCombo1.CurrentDir <> "<MY.COMPUTER>" And iLocalSelected <> LMFTP_SELECTION_TYPE.NONE
        mnuLocalRename.Enabled = LmSystemCombo1.CurrentDir <> "<MY.COMPUTER>" And iLocalSelected = LMFTP_SELECTION_TYPE.SINGLE_DIR Or iLocalSelected = LMFTP_SELECTION_TYPE.SINGLE_FILE
        ' Open is allowed for a single file or folder, since every single selection kind sorts
        ' below MULTIPLE_FILE in the enum.
        mnuLocalOpen.Enabled = iLocalSelected <> LMFTP_SELECTION_TYPE.NONE And iLocalSelected < LMFTP_SELECTION_TYPE.MULTIPLE_FILE
        mnuLocalMkdir.Enabled = LmSystemCombo1.CurrentDir <> "<MY.COMPUTER>"

        ' Download also depends on the local pane: files cannot be written into the computer
        ' pseudo-entry, so that folder blocks the command even when remote items are selected.
        mnuRemoteDownload.Enabled = LmSystemCombo1.CurrentDir <> "<MY.COMPUTER>" And bConnected And Not bOperationInProgress And iRemoteSelected <> LMFTP_SELECTION_TYPE.NONE
        mnuRemoteSelectAll.Enabled = bConnected And Not bOperationInProgress
        mnuRemoteRefresh.Enabled = bConnected And Not bOperationInProgress
        mnuRemoteDelete.Enabled = bConnected And iRemoteSelected <> LMFTP_SELECTION_TYPE.NONE And Not bOperationInProgress
        mnuRemoteRename.Enabled = bConnected And (iRemoteSelected = LMFTP_SELECTION_TYPE.SINGLE_DIR Or iRemoteSelected = LMFTP_SELECTION_TYPE.SINGLE_FILE) And Not bOperationInProgress
        mnuRemoteMkdir.Enabled = bConnected And Not bOperationInProgress
        ' Delete-older shares the plain delete rule.
        mnuRemoteDeleteOlder.Enabled = mnuRemoteDelete.Enabled

        ' The connection-list commands apply only in the root view. Connect, delete and properties
        ' also need exactly one connection selected.
        mnuConnect.Enabled = Not bOperationInProgress And m_atRootRemote And lvwRemote.SelectedItems.Count = 1
        mnuNewConnection.Enabled = Not bOperationInProgress And m_atRootRemote
        mnuDeleteConnection.Enabled = Not bOperationInProgress And m_atRootRemote And lvwRemote.SelectedItems.Count = 1
        mnuPropertiesConnection.Enabled = Not bOperationInProgress And m_atRootRemote And lvwRemote.SelectedItems.Count = 1

        ' The same menu item acts as Disconnect when connected. Otherwise it is enabled only when
        ' a connection could be opened.
        mnuConnectionConnect.Enabled = Not bOperationInProgress And (bConnected Or mnuConnect.Enabled)
        mnuConnectionProperties.Enabled = mnuPropertiesConnection.Enabled
        mnuConnectionRemove.Enabled = mnuDeleteConnection.Enabled
        mnuConnectionAdd.Enabled = mnuNewConnection.Enabled

        mnuFileQuit.Enabled = True

        mnuHelpTopics.Enabled = True
        mnuHelpAbout.Enabled = True

        mnuToolsOptions.Enabled = Not bOperationInProgress

        mnuUploadSite.Enabled = Not bOperationInProgress
        mnuCleanSite.Enabled = Not bOperationInProgress
        panConnectionToolbar.Enabled = Not bOperationInProgress
        panLocalToolbar.Enabled = True
        panRemoteToolbar.Enabled = Not bOperationInProgress

        ' Abort is the one remote command that is enabled only while a transfer is running.
        butRemoteAbortXP.Enabled = bOperationInProgress
        ' Toolbar buttons copy the state of their matching menu items, so both stay consistent.
        butUploadXP.Enabled = mnuLocalUpload.Enabled
        butDownloadXP.Enabled = mnuRemoteDownload.Enabled
        butLocalDeleteXP.Enabled = mnuLocalDelete.Enabled
        butLocalExecuteXP.Enabled = mnuLocalOpen.Enabled
        butLocalMkdirXP.Enabled = mnuLocalMkdir.Enabled
        butLocalRefreshXP.Enabled = mnuLocalRefresh.Enabled
        butLocalRenameXP.Enabled = mnuLocalRename.Enabled
        butLocalUploadXP.Enabled = mnuLocalUpload.Enabled
        butDisconnectXP.Enabled = Not bOperationInProgress And bConnected
        butRemoteDeleteXP.Enabled = mnuRemoteDelete.Enabled
        butRemoteDownloadXP.Enabled = mnuRemoteDownload.Enabled
        butRemoteMkdirXP.Enabled = mnuRemoteMkdir.Enabled
        butRemoteRefreshXP.Enabled = mnuRemoteRefresh.Enabled
        butRemoteRenameXP.Enabled = mnuRemoteRename.Enabled
        ' Remote execute also needs rename rights, and the single selection must be a file.
        butRemoteExecuteXP.Enabled = mnuRemoteRename.Enabled And iRemoteSelected = LMFTP_SELECTION_TYPE.SINGLE_FILE
        butConConnectXP.Enabled = mnuConnectionConnect.Enabled
        butConAddXP.Enabled = mnuConnectionAdd.Enabled
        butConDeleteXP.Enabled = mnuConnectionRemove.Enabled
        butConPropertiesXP.Enabled = mnuConnectionProperties.Enabled

        ' The desktop is the top of the local tree, so Up is disabled there.
        butUpDirXP.Enabled = Me.LmSystemCombo1.CurrentDir <> "<DESKTOP>"
        lvwLocal.Enabled = True
        LmSystemCombo1.Enabled = True
        pbLocalStyleListXP.Enabled = True
        butUpDirRemoteXP.Enabled = Not bOperationInProgress And bConnected
        lvwRemote.Enabled = Not bOperationInProgress
        cboRemoteDir.Enabled = Not bOperationInProgress
        pbRemoteStyleListXP.Enabled = Not bOperationInProgress

    End Sub

    '-------------------------------------------------------------------------------
    ' Routine: FormMain_Load
    ' In:
    '-------------------------------------------------------------------------------
    Private Sub FormMain_Load(ByVal sender As [Object], ByVal e As System.EventArgs) Handles MyBase.Load
        ' Registers the FTP control before any other use of it.
        AxXceedFtp1.License("YOUR-XCEED-LICENSE-KEY")
        ' Centres the form in the primary screen's working area; for example, a 1280-wide area and
        ' an 800-wide form give Left = 240. These values are only the defaults for the saved
        ' position read next.
        Me.Left = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Left + (System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Width - Me.Width) / 2
        Me.Top = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Top + (System.Windows.Forms.Screen.PrimaryScreen.WorkingArea.Height - Me.Height) / 2

        Dim i As Integer
        Dim s As String
        Dim szCoyDate As String
        Dim szCoyTime As String
        Dim szCoyDir As String
        Dim args() As String

        'restore form presentation settings
        Me.Left = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "FormMain_Left", CStr(Me.Left)), Integer)
        ' Each saved value falls back to the current one, so a first run keeps the centred
        ' position and designer sizes.
        Me.Top = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "FormMain_Top", CStr(Me.Top)), Integer)
        Me.Width = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "FormMain_Width", CStr(Me.Width)), Integer)
        Me.Height = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "FormMain_Height", CStr(Me.Height)), Integer)
        Me.WindowState = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "FormMain_WindowState", CStr(Me.WindowState)), FormWindowState)

        ' Share of the width given to the local pane, defaulting to 45.
        m_panLocalRatio = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "panLocalRatio", "45"), Integer)

        lvwLocal.View = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "LocalView", CStr(lvwLocal.View)), View)
        ColumnLocalFile.Width = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnLocalFile", CStr(ColumnLocalFile.Width)), Integer)
        ColumnLocalSize.Width = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnLocalSize", CStr(ColumnLocalSize.Width)), Integer)
        ColumnLocalType.Width = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnLocalType", CStr(ColumnLocalType.Width)), Integer)
        ColumnLocalDate.Width = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnLocalDate", CStr(ColumnLocalDate.Width)), Integer)

        lvwRemote.View = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "RemoteView", CStr(lvwRemote.View)), View)
        ColumnRemoteFile.Width = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnRemoteFile", CStr(ColumnRemoteFile.Width)), Integer)
        ColumnRemoteSize.Width = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnRemoteSize", CStr(ColumnRemoteSize.Width)), Integer)
        ColumnRemoteType.Width = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnRemoteType", CStr(ColumnRemoteType.Width)), Integer)
        ColumnRemoteDate.Width = CType(GetSetting("DALSATIX FTP Site Manager", "Disposition", "ColumnRemoteDate", CStr(ColumnRemoteDate.Width)), Integer)

        StatusBarPanel2.Text = ResMan.GetString("NotConnected")

        ' The configuration must be loaded before LoadConnections and the migration below, which
        ' write firewall settings into it.
        g_ftpConfig = New FtpConfig
        g_ftpConfig.Load()

        LoadConnections()

        ' Fills the drive table with root paths: i = 0 gives "A:\" and i = 25 gives "Z:\".
        For i = 0 To 25
            DriveDirectory(i) = Chr(i + 65) & ":\"
        Next

        ' With no saved connections, imports one from an older registry key if it exists. Each
        ' value is read in its own Try, so a value that fails to convert leaves its field unset
        ' instead of stopping the import.
        If g_connections.Count = 0 Then
            'upgraded from previous version ?
            Dim regKey As RegistryKey
            Dim myconnection As FtpConnection
            regKey = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\DalsaTix\FTPCoyDirConfiguration", False)
            If Not regKey Is Nothing Then
                myconnection = New FtpConnection
                Try
                    myconnection.hostName = CType(regKey.GetValue("Server"), String)
                Catch
                End Try
                Try
                    myconnection.username = CType(regKey.GetValue("Login"), String)
                Catch
                End Try
                Try
                    myconnection.password = CType(regKey.GetValue("Password"), String)
                Catch
                End Try
                Try
                    myconnection.remoteDir = CType(regKey.GetValue("ServerPath"), String)
                Catch
                End Try
                Try
                    ' Stored as a number in the registry and converted to the connection's passive
                    ' flag.
                    myconnection.passiveMode = CType(regKey.GetValue("Passive"), Short)
                Catch
                End Try
                ' The fields the old key lacks get fixed defaults: port 21, keep-alive 20 and no
                ' firewall.
                myconnection.entryName = "DALSATIX FTP"
                myconnection.keepAlive = 20
                myconnection.localDir = ""
                myconnection.port = 21
                myconnection.startPage = ""
                myconnection.useFirewall = 0
                g_ftpConfig.firewallType = XceedFtpLib.EXFFirewallType.XFT_NONE

                Try
                    g_ftpConfig.firewallAddress = CType(regKey.GetValue("ProxyServer"), String)
                Catch
                End Try
                Try
                    g_ftpConfig.firewallPort = CType(regKey.GetValue("ProxyPort"), Integer)
                Catch
                    ' The firewall port is the one field given an explicit fallback; an unreadable
                    ' value becomes 0.
                    g_ftpConfig.firewallPort = 0
                End Try
                Try
                    g_ftpConfig.firewallUsername = CType(regKey.GetValue("FWLogin"), String)
                Catch
                End Try
                Try
                    g_ftpConfig.firewallPassword = CType(regKey.GetValue("FWPassword"), String)
                Catch
                End Try

                Dim szMsgWarning As String = ResMan.GetString("FtpCopyDirWarning")
                Try
                    ' The warning gains a proxy paragraph when the old key's ProxyUnable flag is
                    ' positive.
                    If (CType(regKey.GetValue("ProxyUnable"), Integer) > 0) Then
                        szMsgWarning = szMsgWarning + ControlChars.CrLf + ResMan.GetString("FtpCopyDirWarningProxy")
                    End If
                Catch
                End Try
                System.Windows.Forms.MessageBox.Show(Me, szMsgWarning, "", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' Saved at once, so the import happens only on the first start with no saved
                ' connections.
                g_connections.Add(myconnection)

                SaveConnections()
                regKey.Close()

            End If
        End If

        ' Still empty after migration: the form is shown before the Add dialog so that dialog has
        ' a visible owner and the controls have a valid state.
        If g_connections.Count = 0 Then
            CheckControlContext()
            Me.Visible = True
            AddConnection()
        End If

        ' Starts in the connection list view with both panes filled.
        SwitchToRootRemote()
        RefreshRemoteFiles()
        RefreshLocalFiles()

        ' Reselects the last-used connection by its display name; no selection is made if the name
        ' is not found.
        s = GetSetting("DALSATIX FTP Site Manager", "Connections", "last", "")

        For i = 0 To lvwRemote.Items.Count - 1
            Dim lvItem As ListViewItem = lvwRemote.Items(i)
            If lvItem.Text = s Then
                lvItem.Selected = True
                Exit For
            End If
        Next

        LogFtpOperation(ResMan.GetString("Ready"))

        CheckControlContext()

        ' Command-line upload: the arguments are split on "-", so piece 0 is whatever comes before
        ' the first dash, and exactly three dash pieces are needed. Each piece is identified by
        ' its first four characters.
        args = GetCommandLineArgs()
        If (UBound(args) = 3) Then
            Dim d As Integer = 1
            While (d <= UBound(args))
                Dim key As String
                key = Mid(args(d), 1, 4)
                If (key = "Path") Then
                    ' The path starts at the tenth character, and its last two characters are
                    ' dropped before trimming.
                    szCoyDir = Mid(args(d), 10)
                    szCoyDir = Trim(Mid(szCoyDir, 1, Len(szCoyDir) - 2))
                ElseIf (key = "Date") Then
                    ' Date and time values start at the sixth character of their piece. A key that
                    ' is absent leaves its variable Nothing when UploadSite is called.
                    szCoyDate = Trim(Mid(args(d), 6))
                ElseIf (key = "Time") Then
                    szCoyTime = Trim(Mid(args(d), 6))
                End If
                d = d + 1
            End While
            ' The form is shown before the upload starts, so its progress is visible.
            Me.Visible = True

            UploadSite(szCoyDir, szCoyDate, szCoyTime, True)
        End If
    End Sub

    ''' <summary>
    ''' Returns the raw command line after the program name, split on every "-". A value that
    ''' contains a dash is split as well.
    ''' </summary>
    Public Function GetCommandLineArgs() As String()
        Dim arguments As String
        Dim delimiter As String = "-"
        arguments = Command()
        Return arguments.Split(delimiter.ToCharArray)
    End Function

    '-------------------------------------------------------------------------------
    ' Routine:  SwitchToRootRemote
    ' In:
    '-------------------------------------------------------------------------------

    Private Sub SwitchToRootRemote()
        ' The flag must be set before CheckControlContext runs below, since that routine reads it
        ' and would otherwise call this routine again.
        m_atRootRemote = True

        ' In the root view the folder combo shows only the connection-list label.
        cboRemoteDir.Items.Clear()
        cboRemoteDir.Items.Add(ResMan.GetString("ConnectionList"))
        cboRemoteDir.SelectedIndex = 0

        ' Hides the file toolbar and shows the connection toolbar, and the list's context menu
        ' switches to the connection commands.
        panRemoteToolbar.Visible = False
        butRemoteAbortXP.Visible = False

        panConnectionToolbar.Visible = True

        lvwRemote.ContextMenu = mnuConnections

        CheckControlContext()

        GiveRemoteFocus()
    End Sub

    '-------------------------------------------------------------------------------
    ' Routine:  AddConnection
    ' In:
    '-------------------------------------------------------------------------------

    Private Sub AddConnection()
        ' Opens the connection dialog on a new object. The dialog edits it in place, so the object
        ' is kept only if OK is pressed.
        Dim myconnection As FtpConnection, frmCon As FormConnection
        Dim lvItem As ListViewItem

        myconnection = New FtpConnection
        frmCon = New FormConnection(Me)
        frmCon.SetConnection(myconnection)
        frmCon.ShowDialog()

        If frmCon.blnOkPressed Then
            ' entryName is the collection key, so names must be unique; Collection.Add raises an
            ' error on a duplicate key. The new connection goes to the end of both the collection
            ' and the list, which keeps their positions matched.
            g_connections.Add(myconnection, myconnection.entryName)
            ' The list item is added only in the root view; outside it the list shows remote
            ' files.
            If m_atRootRemote Then
                lvItem = lvwRemote.Items.Add(myconnection.entryName)
                lvItem.ImageIndex = IMAGE_INDEXES.IMG_CONNECTION
                lvItem.Selected = True
            End If

            SaveConnections()
            CheckControlContext()
        End If
        ' Disposed explicitly because a form shown with ShowDialog is not disposed when it closes.
        frmCon.Dispose()
    End Sub

    Private Sub mnuConnectionAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConnectionAdd.Click, butConAddXP.Click
        AddConnection()
    End Sub

    '-------------------------------------------------------------------------------
    ' Routine:  EditConnectionProperties
    ' In:
    '-------------------------------------------------------------------------------

    Private Sub EditConnectionProperties()
        ' Edits the selected connection in place. A selection must exist; the properties command
        ' is enabled only with exactly one item selected.
        Dim lvItem As ListViewItem
        Dim myconnection As FtpConnection
        Dim frmCon As FormConnection

        lvItem = lvwRemote.SelectedItems(0)
        ' The 0-based list index plus one gives the connection's position in the 1-based
        ' collection.
        myconnection = CType(g_connections.Item(lvItem.Index + 1), FtpConnection)
        frmCon = New FormConnection(Me)
        frmCon.SetConnection(myconnection)
        frmCon.ShowDialog()

        If frmCon.blnOkPressed Then
            ' Only the visible label is renamed; the object in the collection is the same instance
            ' the dialog changed.
            lvItem.Text = myconnection.entryName
            SaveConnections()
            If frmCon.blnConnectPressed Then
                'Connect to site
                mnuConnectionConnect_Click(Nothing, Nothing)
            End If
        End If

        frmCon.Dispose()
    End Sub


    '-------------------------------------------------------------------------------
    ' Routine:  RemoveSelectedConnection
    ' In:
    '-------------------------------------------------------------------------------

    Private Sub RemoveSelectedConnection()
        ' Asks for confirmation, then removes the same position from the collection and from the
        ' list, so later items stay matched.
        Dim my_selection As ListViewItem
        Dim myreaction As MsgBoxResult
        Dim my_selectedindex As Integer

        myreaction = MsgBox(ResMan.GetString("ConfirmDelCon"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "")
        If myreaction = MsgBoxResult.Yes Then
            my_selection = lvwRemote.SelectedItems(0)
            my_selectedindex = my_selection.Index
            ' The list index is read before the item is removed, and one is added for the 1-based
            ' collection.
            g_connections.Remove(my_selectedindex + 1)
            lvwRemote.Items.RemoveAt(my_selectedindex)
            SaveConnections()
            CheckControlContext()
        End If
    End Sub

    Private Sub butRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RemoveSelectedConnection()
    End Sub

    Private Sub mnuToolsOptions_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuToolsOptions.Click
        Dim frmCfg As FormConfig = New FormConfig(Me)
        frmCfg.ShowDialog()

        ' The configuration is written to storage only when the dialog is confirmed.
        If frmCfg.blnOkPressed Then g_ftpConfig.Save()

        frmCfg.Dispose()
    End Sub

    Private Sub mnuFileQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuFileQuit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A single command that toggles: disconnect if connected, otherwise open the selected
    ''' connection. The disconnect confirmation follows the configuration setting.
    ''' </summary>
    Private Sub mnuConnectionConnect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConnectionConnect.Click, butConConnectXP.Click
        If CurrentlyConnected() Then
            Disconnect(g_ftpConfig.confirmDisconnect, False)
        Else
            ' Needs a selected connection, which the enable rule in CheckControlContext requires
            ' when not connected.
            EstablishConnection(CType(g_connections.Item(lvwRemote.SelectedItems.Item(0).Index + 1), FtpConnection), False, True)
        End If
    End Sub

    Private Sub mnuConnectionRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConnectionRemove.Click, butConDeleteXP.Click
        RemoveSelectedConnection()
    End Sub

    Private Sub mnuConnectionProperties_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuConnectionProperties.Click, butConPropertiesXP.Click
        EditConnectionProperties()
    End Sub

    Private Sub mnuHelpTopics_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpTopics.Click
        OpenHelp(0)
    End Sub

    Private Sub mnuHelpAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuHelpAbout.Click
        Dim frmAbout As FormAbout = New FormAbout(Me)
        frmAbout.m_licence = m_licence
        frmAbout.m_Version = System.Windows.Forms.Application.ProductVersion
        frmAbout.m_ServicePack = "0"
        frmAbout.ShowDialog(Me)
        frmAbout.Dispose()
    End Sub

    ''' <summary>
    ''' Returns False only when confirmation was requested and the user declined. Otherwise it logs
    ''' the abort, sets both the batch abort flag and the control's Abort property, and returns
    ''' True.
    ''' </summary>
    Public Function AbortFtpOperation(ByVal confirm As Boolean) As Boolean
        If confirm Then
            Dim myreaction As Integer
            myreaction = MsgBox(ResMan.GetString("AbortConfirm"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "")
            If myreaction <> MsgBoxResult.Yes Then
                AbortFtpOperation = False
                Exit Function
            End If
        End If
        LogFtpOperation(ResMan.GetString("Aborting"))
        m_abortBatch = True
        AxXceedFtp1.Abort = True

        AbortFtpOperation = True
    End Function

    '-------------------------------------------------------------------------------
    ' Routine:  lvwLocal_SelectedIndexChanged
    '-------------------------------------------------------------------------------

    Private Sub lvwLocal_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwLocal.SelectedIndexChanged
        ' Selection changes on either pane recompute which commands apply.
        CheckControlContext()
    End Sub

    '-------------------------------------------------------------------------------
    ' Routine:  lvwRemote_SelectedIndexChanged
    '-------------------------------------------------------------------------------

    Private Sub lvwRemote_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvwRemote.SelectedIndexChanged
        CheckControlContext()
    End Sub

    '-------------------------------------------------------------------------------
    ' Routine:  cboConnections_SelectedIndexChanged
    '-------------------------------------------------------------------------------

    Private Sub cboConnections_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CheckControlContext()
    End Sub

    '-------------------------------------------------------------------------------
    ' Routine:  lvwLocal_ColumnClick
    '-------------------------------------------------------------------------------

    Private Sub lvwLocal_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvwLocal.ColumnClick
        ' A click on a new column sorts by it; a second click on the same column reverses the
        ' order.
        Dim SortOrder As DirEntryComparer.DirEntrySortOrder
        Select Case e.Column
            Case 0
                SortOrder = DirEntryComparer.DirEntrySortOrder.S_NAME
            Case 1
                SortOrder = DirEntryComparer.DirEntrySortOrder.S_SIZE
            Case 2
                SortOrder = DirEntryComparer.DirEntrySortOrder.S_TYPE
            Case 3
                SortOrder = DirEntryComparer.DirEntrySortOrder.S_DATE
        End Select
        If SortOrder <> LocalSorter.SortOrder Then
            LocalSorter.SortOrder = SortOrder
        Else
            LocalSorter.Reverse = Not LocalSorter.Reverse
        End If
        ' Assigning the sorter sorts the list once. Clearing it straight away leaves that order in
        ' place, and items added later are not re-sorted.
        lvwLocal.ListViewItemSorter = LocalSorter
        lvwLocal.ListViewItemSorter = Nothing
    End Sub

    '-------------------------------------------------------------------------------
    ' Routine:  lvwRemote_ColumnClick
    '-------------------------------------------------------------------------------

    Private Sub lvwRemote_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvwRemote.ColumnClick
        ' Same toggle rule as the local list, using the remote sorter's own order and direction.
        Dim SortOrder As DirEntryComparer.DirEntrySortOrder
        Select Case e.Column
            Case 0
                SortOrder = DirEntryComparer.DirEntrySortOrder.S_NAME
            Case 1
                SortOrder = DirEntryComparer.DirEntrySortOrder.S_SIZE
            Case 2
                SortOrder = DirEntryComparer.DirEntrySortOrder.S_TYPE
            Case 3
                SortOrder = DirEntryComparer.DirEntrySortOrder.S_DATE
        End Select
        If SortOrder <> RemoteSorter.SortOrder Then
            RemoteSorter.SortOrder = SortOrder
        Else
            RemoteSorter.Reverse = Not RemoteSorter.Reverse
        End If
        lvwRemote.ListViewItemSorter = RemoteSorter
        lvwRemote.ListViewItemSorter = Nothing
    End Sub

    '-------------------------------------------------------------------------------
    ' Routine:  lvwLocal_KeyDown
    '-------------------------------------------------------------------------------

    Private Sub lvwLocal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles lvwLocal.KeyDown
        ' Keyboard shortcuts for the local list: F2 renames, F5 refreshes, Enter acts like a
        ' double-click and Delete deletes, each through the same handler as its menu command.
        Select Case e.KeyCode
            Case Keys.F2
                mnuLocalRename_Click(Nothing, Nothing)
            Case Keys.F5
                mnuLocalRefresh_Click(Nothing, Nothing)
            Case Keys.Return
                lvwLocal_DoubleClick(sender, New EventArgs)
            Case Keys.Delete
                mnuLocalDelete_Click(sender, New EventArgs)
        End Select
    End Sub

End Class
