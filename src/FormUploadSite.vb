' A modal dialog that collects the settings for uploading a local directory over one of the stored
' FTP connections: a source directory, a remote directory, a connection and an optional date and
' time filter. LoadConnections and LoadPreviousDateTime fill the controls from the shared
' g_connections collection and from values saved by earlier runs. Choosing a connection copies its
' directories into the text boxes. OK validates the input, saves it with SaveSetting for the next
' LoadPreviousDateTime, and sets blnOkPressed for the caller to read after ShowDialog returns.
Option Strict Off
Option Explicit On 

Imports System.Windows.Forms
Imports System.IO
Imports LMSystemCombo
Public Class FormUploadSite
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Becomes True only after OK passes every check and the settings are saved; Cancel, Escape and
    ''' closing the window leave it False.
    ''' </summary>
    Public blnOkPressed As Boolean = False
    Public m_frmmain As FormMain
    ''' <summary>
    ''' When True, picking a connection leaves the source directory text box unchanged.
    ''' </summary>
    Public m_fromCmdLine As Boolean
#Region " Windows Form Designer generated code "

    Public Sub New(ByVal frmmain As FormMain, ByVal fromCmdLine As Boolean)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
        m_frmmain = frmmain
        m_fromCmdLine = fromCmdLine
    End Sub

#End Region

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        Dim di As DirectoryInfo
        If txtSourceDir.Text = "" Then
            MsgBox(ResMan.GetString("NoSourceDir"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If cboConnections.SelectedIndex = -1 Then
            MsgBox(ResMan.GetString("NoConnection"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        di = New DirectoryInfo(txtSourceDir.Text)
        If di.Exists = False Then
            MsgBox(ResMan.GetString("InvalidSourceDir"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        ' Date and time are saved separately, each with a fixed placeholder part: a chosen day D
        ' at 14:30:05 is stored as "D 00:00:00" and "2000-01-01 14:30:05". Only the date part and
        ' only the time part are meaningful.
        SaveSetting("DALSATIX FTP Site Manager", "SiteUpload", "LastDate", Format(dtDate.Value, "yyyy-MM-dd 00:00:00"))
        SaveSetting("DALSATIX FTP Site Manager", "SiteUpload", "LastTime", Format(dtTime.Value, "2000-01-01 HH:mm:ss"))
        SaveSetting("DALSATIX FTP Site Manager", "SiteUpload", "LastConnection", cboConnections.Text)
        SaveSetting("DALSATIX FTP Site Manager", "SiteUpload", "SrcDir", txtSourceDir.Text)
        SaveSetting("DALSATIX FTP Site Manager", "SiteUpload", "DestDir", txtDestDir.Text)
        blnOkPressed = True
        ' A closed modal dialog stays alive, so the caller can still read blnOkPressed and the fields once
        ' ShowDialog returns.
        Me.Close()
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        blnOkPressed = False
        Me.Close()
    End Sub

    Public Sub LoadPreviousDateTime()
        'This procedure loads the previously saved date and time
        Dim strLastDate As String
        Dim strLastTime As String
        Dim strDefaultSrcDir As String
        Dim strDefaultDestDir As String

        ' With nothing saved, the default is the current moment converted to text by CStr, and
        ' CDate parses it back under the same culture, so the first run shows the present date and
        ' time.
        strLastDate = GetSetting("DALSATIX FTP Site Manager", "SiteUpload", "LastDate", CStr(Now))
        dtDate.Value = CDate(strLastDate)
        strLastTime = GetSetting("DALSATIX FTP Site Manager", "SiteUpload", "LastTime", CStr(Now))
        dtTime.Value = CDate(strLastTime)
        strDefaultSrcDir = GetSetting("DALSATIX FTP Site Manager", "SiteUpload", "SrcDir", "")
        If StrComp(strDefaultSrcDir, "") <> 0 Then
            txtSourceDir.Text = strDefaultSrcDir
        End If
        strDefaultDestDir = GetSetting("DALSATIX FTP Site Manager", "SiteUpload", "DestDir", "")
        If StrComp(strDefaultDestDir, "") <> 0 Then
            txtDestDir.Text = strDefaultDestDir
        End If
    End Sub

    Public Sub LoadConnections()
        Dim conn As FtpConnection
        Dim j As Integer
        Dim lastConnection As String

        ' g_connections is read from index 1 while combo positions start at 0, so combo item j
        ' matches collection item j + 1. cboConnections_SelectedIndexChanged depends on this
        ' order.
        For j = 1 To g_connections.Count
            conn = g_connections.Item(j)
            cboConnections.Items.Add(conn.entryName)
        Next

        Try
            ' With no connections, selecting index 0 throws and the empty Catch leaves nothing
            ' selected, which butOK_Click then rejects. Otherwise the selection raises
            ' SelectedIndexChanged and fills the directories.
            cboConnections.SelectedIndex = 0
        Catch
        End Try

        'Default to last connection used
        lastConnection = GetSetting("DALSATIX FTP Site Manager", "SiteUpload", "LastConnection", "")
        For j = 0 To cboConnections.Items.Count - 1
            ' If no entry matches the saved name, the first connection stays selected.
            If cboConnections.Items.Item(j) = lastConnection Then
                cboConnections.SelectedIndex = j
                Exit For
            End If
        Next
    End Sub

    
    Private Sub butNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butNew.Click
        Dim form As FormConnection
        Dim conn As New FtpConnection

        form = New FormConnection(m_frmmain)

        Call form.SetConnection(conn)
        form.ShowDialog()

        If form.blnOkPressed = True Then    'If OK was pressed
            g_connections.Add(conn, conn.entryName)
            cboConnections.Items.Add(conn.entryName) 'Add connection to combo
            ' The new entry is appended to both lists, so their order stays aligned. Selecting it
            ' fills the directories from the new connection.
            cboConnections.SelectedIndex = cboConnections.Items.Count - 1
            SaveConnections()
        End If
       
        form.Dispose()
    End Sub

    Private Sub butBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butBrowse.Click
        Dim form As FolderDialog

        form = New FolderDialog

        form.DisplayDialog("Select directory")
        txtSourceDir.Text = form.Path
    End Sub

    Private Sub radByDateTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radByDateTime.CheckedChanged
        ' The date and time pickers can be edited only while filtering by date and time is chosen.
        dtDate.Enabled = radByDateTime.Checked
        dtTime.Enabled = radByDateTime.Checked
    End Sub

    
    Private Sub cboConnections_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboConnections.SelectedIndexChanged
        Dim conn As FtpConnection
        'Set Destination directory from connection
        conn = g_connections.Item(cboConnections.SelectedIndex + 1)
        txtDestDir.Text = conn.remoteDir
        If Not m_fromCmdLine Then
            txtSourceDir.Text = conn.localDir
        End If
    End Sub

    Private Sub HelpDlg()
        m_frmmain.OpenHelp(4)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormUploadSite_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub

    ''' <summary>
    ''' Returning True stops the key here, so the CancelButton and AcceptButton do not also act on
    ''' it. Enter on a focused button clicks that button.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Enter on any control other than a button runs the OK checks, even from inside a text
        ' box.
        If keyData = Keys.Escape Then
            ' The user pressed the ESC key
            butCancel_Click(Nothing, Nothing)
            Return True
        ElseIf keyData = Keys.Enter And Not TypeOf ActiveControl Is Button Then
            ' The user pressed the ENTER key
            butOK_Click(Nothing, Nothing)
            Return True
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
