' A modal dialog for choosing an FTP connection, a remote directory and a date and time, which it
' saves to the application's CleanSite settings when OK is pressed. The caller constructs it with
' the main form, fills it through LoadPreviousDateTime and LoadConnections, shows it, and then
' reads blnOkPressed and the control values. The combo's item order is kept equal to the shared
' g_connections collection, so a combo index plus one finds the matching FtpConnection.
Imports LMSystemCombo

Public Class FormCleanSite
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Parameterless constructor used by the designer; it leaves m_frmmain unset, so help would
    ''' fail from a form built this way.
    ''' </summary>
    Private Sub New()
        MyBase.New()
        blnOkPressed = False

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public blnOkPressed As Boolean
    Private m_frmmain As FormMain

    Public Sub New(ByVal frmmain As FormMain)
        MyBase.New()
        blnOkPressed = False
        InitializeComponent()

        m_frmmain = frmmain
    End Sub


    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        If cboConnections.SelectedIndex = -1 Then
            MsgBox(ResMan.GetString("NoConnection"), vbExclamation, "")
            Return
        End If

        ' The date is stored with its time zeroed and the time with a fixed placeholder date, so
        ' each setting carries only its own part.
        SaveSetting("DALSATIX FTP Site Manager", "CleanSite", "LastDate", Format(dtDate.Value, "yyyy-MM-dd 00:00:00"))
        SaveSetting("DALSATIX FTP Site Manager", "CleanSite", "LastTime", Format(dtTime.Value, "2000-01-01 HH:mm:ss"))
        SaveSetting("DALSATIX FTP Site Manager", "CleanSite", "LastConnection", cboConnections.Text)
        SaveSetting("DALSATIX FTP Site Manager", "CleanSite", "RemoteDir", txtDestDir.Text)

        blnOkPressed = True
        ' A closed modal dialog is not disposed, so blnOkPressed and the control values stay readable
        ' afterwards.
        Me.Close()
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        blnOkPressed = False
        Me.Close()
    End Sub

    Public Sub LoadPreviousDateTime()
        ' With no saved value the default is the current time; CDate parses the stored text back
        ' into the picker.
        dtDate.Value = CDate(GetSetting("DALSATIX FTP Site Manager", "CleanSite", "LastDate", Now))
        dtTime.Value = CDate(GetSetting("DALSATIX FTP Site Manager", "CleanSite", "LastTime", Now))

        Dim strRemoteDir As String

        strRemoteDir = GetSetting("DALSATIX FTP Site Manager", "CleanSite", "RemoteDir", "")
        ' An empty saved directory leaves the text box as it is.
        If strRemoteDir <> "" Then
            txtDestDir.Text = strRemoteDir
        End If

    End Sub

    'Lists all the connection names in the combo
    Public Sub LoadConnections()
        Dim i As Integer
        Dim connection As FtpConnection
        Dim strLastConnection As String

        ' g_connections is indexed from 1 to Count.
        For i = 1 To g_connections.Count
            connection = DirectCast(g_connections.Item(i), FtpConnection)
            cboConnections.Items.Add(connection.entryName)
        Next

        Try
            ' Fails on an empty combo, and the exception is ignored. Selecting an item raises
            ' SelectedIndexChanged, which overwrites txtDestDir with that connection's remote
            ' directory.
            cboConnections.SelectedIndex = 0
        Catch
        End Try

        strLastConnection = GetSetting("DALSATIX FTP Site Manager", "CleanSite", "LastConnection", "")
        For i = 0 To cboConnections.Items.Count - 1
            If cboConnections.Items.Item(i) = strLastConnection Then
                cboConnections.SelectedIndex = i
                Exit For
            End If
        Next

    End Sub

    Private Sub butNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim connection As New FtpConnection
        Dim frmConnection As New FormConnection(m_frmmain)

        frmConnection.SetConnection(connection)
        frmConnection.ShowDialog()

        If frmConnection.blnOkPressed Then
            ' The new connection is appended to both the collection and the combo, so the last
            ' combo index still matches the last collection item before SaveConnections stores the
            ' list.
            g_connections.Add(connection, connection.entryName)
            cboConnections.Items.Add(connection.entryName)
            cboConnections.SelectedIndex = cboConnections.Items.Count - 1
            SaveConnections()
        End If

        frmConnection.Dispose()

    End Sub

    Private Sub radByDateTime_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles radByDateTime.CheckedChanged
        ' The pickers are editable only while filtering by date and time is chosen.
        dtDate.Enabled = radByDateTime.Checked
        dtTime.Enabled = radByDateTime.Checked
    End Sub

    Private Sub cboConnections_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboConnections.SelectedIndexChanged
        Dim connection As FtpConnection

        ' The combo is zero-based and the collection is one-based: selecting combo item 0 reads
        ' collection item 1.
        connection = DirectCast(g_connections.Item(cboConnections.SelectedIndex + 1), FtpConnection)
        txtDestDir.Text = connection.remoteDir

    End Sub

    Private Sub HelpDlg()
        m_frmmain.OpenHelp(6)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormCleanSite_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub


    ''' <summary>
    ''' Enter and Escape go through the button handlers so blnOkPressed is set and OK still checks
    ''' for a connection. Enter on a focused button clicks that button.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Escape Then
            butCancel_Click(Nothing, Nothing)
            Return True
        End If
        If keyData = Keys.Enter And Not TypeOf ActiveControl Is Button Then
            butOK_Click(Nothing, Nothing)
            Return True
        End If
        ' All other keys get the default dialog handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
