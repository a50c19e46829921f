' Lays out the main window's local and remote panes and handles several of its UI actions. When
' the user changes the width or moves the splitter, the local pane's share is recorded as a
' percentage in m_panLocalRatio. Height changes and activation reapply that percentage, so the
' remote pane keeps its share. The file also holds the execute, abort, select-all and label-edit
' handlers, a delete-older-than command that passes a formatted timestamp to DeleteRemoteFiles, a
' timer that defers dropped uploads, and the help lookup.
Option Strict On
Option Explicit On 

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Private Enum LMFTP_SELECTION_TYPE
        NONE = 0
        SINGLE_FILE = 1
        SINGLE_DIR = 2
        MULTIPLE_FILE = 3
        MULTIPLE_DIR = 4
        MULTIPLE_FILE_AND_DIR = 5
    End Enum

    Private Enum EXISTING_FILE_ACTIONS
        ASK = 0
        REPLACE_ALL = 1
        SKIP_ALL = 2
    End Enum

    Private Enum IMAGE_INDEXES
        IMG_DESKTOP = 0
        IMG_MY_DOCUMENTS = 1
        IMG_MY_COMPUTER = 2
        IMG_FOLDER = 3
        IMG_CONNECTION = 4
    End Enum

    Private Delegate Sub MsgDisconnectedDelegate()

    Private Sub FormMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' justLoaded is a static local, so local focus is given only on this form's first
        ' activation.
        Static justLoaded As Boolean = True

        If justLoaded = True Then
            GiveLocalFocus()
            justLoaded = False
        End If

        Try
            ' Reapplies the stored percentage, e.g. a ratio of 40 on a 1000-pixel-wide form gives
            ' a 400-pixel local pane. The first status panel then spans the local pane plus the
            ' remote left panel, and the second matches the remote pane. Any error here is
            ' ignored.
            panLocal.Width = CInt(m_panLocalRatio * Me.Width / 100)
            StatusBarPanel1.Width = CInt(panLocal.Width + panRemoteLeft.Width)
            StatusBarPanel2.Width = panRemote.Width
        Catch
        End Try
    End Sub

    Private Sub FormMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

        ' A stored width of -1 is treated as startup: no ratio is recomputed, and only the current
        ' size is recorded below.
        If m_oldw = -1 Then
            'Don't do a thing... The form is starting...
        Else
            ' Comparing with the previous height tells a pure width change apart from a height
            ' change.
            If m_oldh = Me.Height Then
                'ok the user changed the width... 
                m_panLocalRatio = CInt((panLocal.Width * 100) / Me.Width)
            Else
                'ok the user changed the height... we must set the panLocal.width so that we maintain the same ratio.
                Try
                    panLocal.Width = CInt(m_panLocalRatio * Me.Width / 100)
                Catch
                End Try
            End If
        End If
        ' Record the size so the next resize can make that comparison.
        m_oldw = Me.Width
        m_oldh = Me.Height
    End Sub

    Private Sub Splitter1_SplitterMoved(ByVal sender As Object, ByVal e As System.Windows.Forms.SplitterEventArgs) Handles Splitter1.SplitterMoved
        'Save the new panLocalRatio (this is usefull in case the user resize the form's height. In this case without a ratio the Ex. Remote Panel would disappear!
        m_panLocalRatio = CInt((panLocal.Width * 100) / Me.Width)
    End Sub

#Region "xp buttons"

    Private Sub butRemoteAbortXP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butRemoteAbortXP.Click
        AbortFtpOperation(False)
    End Sub

    Private Sub butLocalExecuteXP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butLocalExecuteXP.Click
        Dim de As DirEntry
        Dim lv As ListViewItem

        lv = lvwLocal.FocusedItem
        If lv Is Nothing Then Exit Sub

        ' Each list item's Tag holds its DirEntry, which ResolveDe prepares before the local shell
        ' action runs.
        de = CType(lv.Tag, DirEntry)

        ResolveDe(de)
        ExecuteShellAction(de, "", True)

    End Sub

    Private Sub butRemoteExecuteXP_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butRemoteExecuteXP.Click
        Dim de As DirEntry
        Dim lv As ListViewItem

        lv = lvwRemote.FocusedItem
        If lv Is Nothing Then Exit Sub
        de = CType(lv.Tag, DirEntry)
        ' A remote entry without a full path falls back to its bare file name.
        If de.fullpath Is Nothing Then de.fullpath = de.filename
        ExecuteShellAction(de, "", False)
    End Sub

#End Region

    Private Sub mnuRemoteDeleteOlder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoteDeleteOlder.Click
        Dim dlg As FormOlderThan
        Dim strConfirm As String

        If RemoteSelection() = LMFTP_SELECTION_TYPE.NONE Then
            MsgBox(ResMan.GetString("OneOrMoreItemRequired"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        dlg = New FormOlderThan(Me)
        dlg.ShowDialog()

        If dlg.blnOkPressed Then
            ' The selection is checked again after the dialog to choose between the single-file
            ' and multiple-item confirmation text.
            If RemoteSelection() = LMFTP_SELECTION_TYPE.SINGLE_FILE Then
                strConfirm = ResMan.GetString("ConfirmDeleteSingleFile") & " " & lvwRemote.SelectedItems(0).Text & " ?"
            Else
                strConfirm = ResMan.GetString("ConfirmDeleteMultipleFiles")
            End If
            If MsgBox(strConfirm, MsgBoxStyle.YesNo Or MsgBoxStyle.Question, "") <> MsgBoxResult.Yes Then
                ' The dialog is disposed on both the cancelled path and the normal path.
                dlg.Dispose()
                Exit Sub
            End If
            ' The cutoff joins the date picker and the time picker as yyyy-MM-dd HH:mm:ss, using a
            ' 24-hour clock.
            DeleteRemoteFiles(Format(dlg.dtDate.Value, "yyyy-MM-dd") & " " & Format(dlg.dtTime.Value, "HH:mm:ss"))
        End If

        dlg.Dispose()
    End Sub

    Private Sub TimerRemoteDrop_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerRemoteDrop.Tick
        ' Disabling the timer first makes it fire once per drop, so colRemoteDrop is uploaded a
        ' single time.
        TimerRemoteDrop.Enabled = False
        RemoteUploadFiles(colRemoteDrop)
    End Sub

    Public Sub OpenHelp(ByVal topic As Int32)
        ' The help file name is read from resources and looked for in the executable's folder.
        m_help.WinHelpA(Me.Handle, System.IO.Path.GetDirectoryName(Application.ExecutablePath) & System.IO.Path.DirectorySeparatorChar & ResMan.GetString("HELPFILE"), topic)

    End Sub

    Private Sub lvwRemote_BeforeLabelEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.LabelEditEventArgs) Handles lvwRemote.BeforeLabelEdit
        ' Renaming is refused while the remote view is at its root.
        If m_atRootRemote Then
            e.CancelEdit = True
        End If
    End Sub

    Private Sub mnuLocalSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLocalSelectAll.Click
        Dim i As Int32
        For i = 0 To lvwLocal.Items.Count - 1
            lvwLocal.Items(i).Selected = True
        Next
    End Sub

    Private Sub mnuRemoteSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuRemoteSelectAll.Click
        Dim i As Int32
        For i = 0 To lvwRemote.Items.Count - 1
            lvwRemote.Items(i).Selected = True
        Next
    End Sub

End Class
