''' <summary>
''' Edits the shared g_ftpConfig settings in a dialog. The Load handler copies the transfer mode,
''' text extensions, firewall, file-size warning, disconnect confirmation and double-click options
''' into the controls. The OK handler validates the input, writes it all back, sets blnOkPressed and
''' closes. Cancel and Escape close without writing, so g_ftpConfig keeps its previous values. Help
''' goes through the FormMain given to the public constructor.
''' </summary>
Friend Class FormConfig
	Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set to True only after every check in butOK_Click passes; the caller reads it after the
    ''' dialog closes to decide whether settings changed.
    ''' </summary>
    Public blnOkPressed As Boolean
    ''' <summary>
    ''' Owner form, used only to open help.
    ''' </summary>
    Private m_frmmain As FormMain

	''' <summary>
	''' Private, so outside code must supply a FormMain through the other constructor.
	''' </summary>
	Private Sub New()
		InitializeComponent()
	End Sub

    Public Sub New(ByVal frmmain As FormMain)
        InitializeComponent()
        m_frmmain = frmmain
    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles butOK.Click
        Dim nListItemCount As Integer
        Dim maxFileSize As Long
        'Validate firewall events
        If Me.cboTypeFirewall.SelectedIndex > 0 Then
            ' Only a firewall type other than index 0 is checked, in order: address, port,
            ' username. The first failure shows its message and returns before any setting is
            ' written.
            If Me.txtFirewallAddress.Text = "" Then
                MsgBox(ResMan.GetString("FirewallEmptyError"), MsgBoxStyle.Exclamation)
                Exit Sub
            ElseIf Not ValidatePort(Me.txtFirewallPort.Text) Then
                MsgBox(ResMan.GetString("FirewallPortError"), MsgBoxStyle.Exclamation)
                Exit Sub
            ElseIf Me.txtUsername.Text = "" Then
                MsgBox(ResMan.GetString("FirewallUsernameEmpty"), MsgBoxStyle.Exclamation)
                Exit Sub
            End If
        End If
        ' The size must parse as a whole Long; an empty box or "1.5" fails. All validation comes
        ' before the first write, so a rejected OK leaves g_ftpConfig untouched.
        If Not Long.TryParse(Me.txtMaxFileSize.Text, maxFileSize) Then
            MsgBox(ResMan.GetString("MaxFileSizeError"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        'Set binary-text radiobuttons
        If (Me.radBinary.Checked) Then
            g_ftpConfig.defTransferMode = XceedFtpLib.EXFRepresentationType.XRT_BINARY
        Else
            g_ftpConfig.defTransferMode = XceedFtpLib.EXFRepresentationType.XRT_TEXT
        End If
        'Set list of extensions
        g_ftpConfig.colTextExt = New Microsoft.VisualBasic.Collection
        For nListItemCount = 0 To Me.lbTextExtensions.Items.Count - 1
            g_ftpConfig.colTextExt.Add(Me.lbTextExtensions.Items(nListItemCount))
        Next
        'Set firewall events
        g_ftpConfig.firewallType = Me.cboTypeFirewall.SelectedIndex
        g_ftpConfig.firewallAddress = Me.txtFirewallAddress.Text
        ' The text is converted to Integer and then to Short for storage.
        g_ftpConfig.firewallPort = CShort(CInt(Me.txtFirewallPort.Text))
        g_ftpConfig.firewallUsername = Me.txtUsername.Text
        g_ftpConfig.firewallPassword = Me.txtPassword.Text
        'Set warning file size events
        g_ftpConfig.warningFileSize = maxFileSize
        'Set confirm disconnect events
        If (Me.chkConfirmDisconnect.Checked) Then
            ' Flags are stored as 1 or 0; Load treats any nonzero value as checked.
            g_ftpConfig.confirmDisconnect = 1
        Else
            g_ftpConfig.confirmDisconnect = 0
        End If
        'Set double click events
        If Me.radOpenExecute.Checked Then
            g_ftpConfig.openOnLocalDblClick = 1
        Else
            g_ftpConfig.openOnLocalDblClick = 0
        End If
        
        'That's all
        blnOkPressed = True
        ' A closed modal dialog stays alive, so the caller can still read blnOkPressed.
        Me.Close()
    End Sub
    
    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles butCancel.Click
        blnOkPressed = False
        Me.Close()
    End Sub
    
    Private Sub FormConfig_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles MyBase.Load
        Dim nListItemCount As Integer
        
        'Set transfert type radiobuttons
        If g_ftpConfig.defTransferMode = XceedFtpLib.EXFRepresentationType.XRT_BINARY Then
            Me.radBinary.Checked = True
        Else
            Me.radText.Checked = True
        End If
        'Update text extension list
        For nListItemCount = 1 To g_ftpConfig.colTextExt.Count
            Me.lbTextExtensions.Items.Add(g_ftpConfig.colTextExt(nListItemCount))
        Next
        'Update firewall options
        
        Me.cboTypeFirewall.SelectedIndex = g_ftpConfig.firewallType
        Me.txtFirewallAddress.Text = g_ftpConfig.firewallAddress
        Me.txtFirewallPort.Text = CStr(g_ftpConfig.firewallPort)
        Me.txtUsername.Text = g_ftpConfig.firewallUsername
        Me.txtPassword.Text = g_ftpConfig.firewallPassword
        'Update warning file size options
        Me.txtMaxFileSize.Text = CStr(g_ftpConfig.warningFileSize)
        'Update confirm DC options
        Me.chkConfirmDisconnect.Checked = (g_ftpConfig.confirmDisconnect <> 0)
        'Update ch dbl clic
        If g_ftpConfig.openOnLocalDblClick <> 0 Then
            Me.radOpenExecute.Checked = True
        Else
            Me.radUpload.Checked = True
        End If
    End Sub
    
    
    Private Sub cboTypeFirewall_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles cboTypeFirewall.SelectedIndexChanged
        ' Index 0 means no firewall. The fields are reset and the port set to "0", so the
        ' conversion in butOK_Click still has a number to parse.
        If Me.cboTypeFirewall.SelectedIndex = 0 Then
            Me.panFirewall.Enabled = False
            Me.txtFirewallAddress.Text = ""
            Me.txtFirewallPort.Text = "0"
            Me.txtPassword.Text = ""
            Me.txtUsername.Text = ""
        Else
            Me.panFirewall.Enabled = True
        End If
    End Sub

    Private Sub butAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles butAdd.Click
        Dim strExt As String
        strExt = InputBox(ResMan.GetString("AddingNewTextExtension"), ResMan.GetString("AddingNewTextExtensionTitle"))
        ' InputBox returns an empty string when cancelled, so nothing is added then. Duplicate
        ' extensions are not checked.
        If strExt <> "" Then
            Me.lbTextExtensions.Items.Add(strExt)
        End If
    End Sub

    Private Sub butRemove_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles butRemove.Click
        ' -1 means no item is selected.
        If Me.lbTextExtensions.SelectedIndex = -1 Then
            MsgBox(ResMan.GetString("NoItemSelection"), MsgBoxStyle.Exclamation)
        Else
            Me.lbTextExtensions.Items.RemoveAt(Me.lbTextExtensions.SelectedIndex)
        End If
    End Sub

    Private Sub HelpDlg()
        m_frmmain.OpenHelp(3) 'Configuration dialog index ID
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormConfig_HelpRequested(ByVal sender As Object, _
   ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub

    ''' <summary>
    ''' Enter runs the OK logic and Escape the Cancel logic, even while a text box has focus; Enter
    ''' on a focused button clicks that button.
    ''' Both handlers ignore their arguments, so passing Nothing is enough.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        If keyData = Keys.Escape Then
            butCancel_Click(Nothing, Nothing)
            Return True
        ElseIf keyData = Keys.Enter And Not TypeOf ActiveControl Is Button Then
            butOK_Click(Nothing, Nothing)
            Return True
        End If
        Return MyBase.ProcessDialogKey(keyData)
    End Function
End Class
