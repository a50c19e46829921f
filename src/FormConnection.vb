' Edits one FTP connection entry: the caller passes a connection through SetConnection, and Load
' copies its fields into the controls after filling a profile combo with fixed host presets and
' the saved connections in g_connections. Picking a profile copies preset values into the host,
' start page and remote directory fields. OK validates the input, writes it back into the same
' connection object and records the outcome in the public flags. Connect does the same and then
' raises the connect flag, while Cancel and Escape leave the object untouched. Help requests go to
' the owning main form.
Imports System.ComponentModel

Friend Class FormConnection
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Private, so other classes must use the overload below; an instance built here has no main
    ''' form, and HelpDlg depends on one.
    ''' </summary>
    Private Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' The main form is kept only for HelpDlg, which asks it to open help.
    ''' </summary>
    Public Sub New(ByVal frmmain As FormMain)
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        m_frmmain = frmmain
    End Sub

#End Region

    ''' <summary>
    ''' Values a profile choice copies into the form; an empty username or password means the typed
    ''' one is kept.
    ''' </summary>
    Private Class ConnectionPreset
        Sub New(ByVal name As String, ByVal ftpAddress As String, ByVal startPage As String, ByVal remoteDir As String, ByVal username As String, ByVal password As String)
            m_name = name
            m_ftpAddress = ftpAddress
            m_startPage = startPage
            m_remoteDir = remoteDir
            m_username = username
            m_password = password
        End Sub
        Public m_name As String
        Public m_ftpAddress As String
        Public m_startPage As String
        Public m_remoteDir As String
        Public m_username As String
        Public m_password As String
    End Class
    ''' <summary>
    ''' A 1-based VB Collection keyed by profile name; its order matches cboProfile items, so combo
    ''' index n maps to item n + 1.
    ''' </summary>
    Private colPresets As New Collection
    Private m_connection As FtpConnection
    Public blnOkPressed As Boolean
    Public blnConnectPressed As Boolean
    Private m_frmmain As FormMain

    ''' <summary>
    ''' Localized strings from this assembly's FTPSiteManager.strings resources, used for preset
    ''' names built in InitPresets.
    ''' </summary>
    Private m_ResMan As New Resources.ResourceManager("FTPSiteManager.strings", Me.GetType().Assembly)

    ''' <summary>
    ''' Called from Load. Builds colPresets in a fixed order: a blank first entry, the fixed host
    ''' presets, then the saved connections, and then mirrors the names into cboProfile in that same
    ''' order.
    ''' </summary>
    Sub InitPresets()

        colPresets.Add(New ConnectionPreset("", "", "", "", "", ""), "")
        colPresets.Add(New ConnectionPreset("<IFrance>", "ftp.ifrance.com", "index.htm", "", "", ""), "<IFrance>")
        colPresets.Add(New ConnectionPreset("<IQuebec>", _
                                            "ftp.iquebec.com", "index.htm", "", "", ""), _
                                            "<IQuebec>")
        colPresets.Add(New ConnectionPreset("<Yahoo! (Français)>", _
                                            "ftp.cf.geocities.com", "index.htm", "", "", ""), _
                                            "<Yahoo! (Français)>")
        ' Name and key come from localized resources; the remote directory is a slash plus
        ' bracketed placeholder text rather than a real path.
        colPresets.Add(New ConnectionPreset("<" + m_ResMan.GetString("RES_VIDEOTRON") + ">", "ftp.pages.infinit.net", _
                "index.html", "/<" + m_ResMan.GetString("RES_USERNAME") + ">", "", ""), _
                "<" + m_ResMan.GetString("RES_VIDEOTRON") + ">")
        colPresets.Add(New ConnectionPreset("<Yahoo! (English)>", _
                                            "ftp.geocities.com", "index.htm", "", "", ""), _
                                            "<Yahoo! (English)>")
        colPresets.Add(New ConnectionPreset("<HTML Planet>", _
                                            "ftp.htmlplanet.com", "index.html", "", "", ""), _
                                            "<HTML Planet>")
        colPresets.Add(New ConnectionPreset("<Tripod (1)>", _
                                            "ftp.tripod.com", "index.html", "", "", ""), _
                                            "<Tripod (1)>")
        colPresets.Add(New ConnectionPreset("<Tripod (2)>", _
                                            "ftp1.tripod.com", "index.html", "", "", ""), _
                                            "<Tripod (2)>")
        colPresets.Add(New ConnectionPreset("<Tripod (3)>", _
                                            "ftp3.tripod.com", "index.html", "", "", ""), _
                                            "<Tripod (3)>")
        Dim con As FtpConnection
        Dim i As Integer
        For i = 1 To g_connections.Count
            con = CType(g_connections(i), FtpConnection)
            ' Collection keys must be unique, compared without regard to case, so Add throws for a
            ' saved connection whose name repeats an earlier key; the empty Catch skips that entry
            ' and keeps the rest.
            Try
                colPresets.Add(New ConnectionPreset(con.entryName, _
                                                    con.hostName, _
                                                    con.startPage, _
                                                    con.remoteDir, _
                                                    con.username, _
                                                    con.password), _
                                                    con.entryName)
            Catch
            End Try
        Next i
        ' Cleared first so the combo holds only colPresets names, index-aligned with the
        ' collection.
        cboProfile.Items.Clear()
        Dim preset As ConnectionPreset
        For i = 1 To colPresets.Count
            preset = CType(colPresets(i), ConnectionPreset)
            cboProfile.Items.Add(preset.m_name)
        Next i
    End Sub

    ''' <summary>
    ''' Must be called before the form loads, because Load reads every field from m_connection. Only
    ''' the reference is kept, so OK edits the caller's object in place.
    ''' </summary>
    Sub SetConnection(ByRef con As FtpConnection)
        m_connection = con
    End Sub

    Private Sub butOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butOK.Click
        ' Checks run in order and stop at the first failure with a message, leaving the form open
        ' and the connection unchanged.
        If txtEntryName.Text = "" Then
            MsgBox(ResMan.GetString("EmptyEntryName"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        Dim i As Integer
        Dim v As String
        Dim intCount As Integer
        For i = 1 To g_connections.Count
            v = UCase(g_connections.Item(i).entryName)
            If v = UCase(txtEntryName.Text) Then
                intCount = intCount + 1
            End If
        Next

        ' One match is tolerated when the typed name equals the entry's current name, so the entry
        ' may keep its own name. Example: an entry named "Home" kept as "Home" gives intCount 1
        ' against intMaxExists 1, accepted; an entry named "Work" typed as "home" while "Home" is
        ' saved gives 1 against 0, rejected.
        Dim intMaxExists As Integer = 0
        If UCase(m_connection.entryName) = UCase(txtEntryName.Text) Then
            intMaxExists = 1
        End If
        If intCount > intMaxExists Then
            MsgBox(ResMan.GetString("ConnectionNameExists"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtHost.Text = "" Then
            MsgBox(ResMan.GetString("EmptyHostName"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If ValidatePort(txtPort.Text) = False Then
            MsgBox(ResMan.GetString("InvalidPort"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        If txtUsername.Text = "" Then
            MsgBox(ResMan.GetString("EmptyUsername"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        ' And does not short-circuit, so TryParse runs even when the box is unchecked, but only
        ' blocks OK when keep-alive is checked. A value outside Short, such as "40000", fails.
        Dim keepAlive As Short
        If chkKeepAlive.Checked = True And Not Short.TryParse(txtKeepAlive.Text, keepAlive) Then
            MsgBox(ResMan.GetString("InvalidKeepAlive"), MsgBoxStyle.Exclamation)
            Exit Sub
        End If

        m_connection.entryName = txtEntryName.Text
        m_connection.hostName = txtHost.Text
        ' The text goes to Integer and then to Short; this relies on ValidatePort having accepted
        ' it above.
        m_connection.port = CType(CType(txtPort.Text, Integer), Short)
        m_connection.username = txtUsername.Text
        m_connection.password = txtPassword.Text
        m_connection.localDir = txtLocalDir.Text
        m_connection.remoteDir = txtRemoteDir.Text
        ' The checkbox means disable, so its state is stored inverted: checked gives useFirewall
        ' 0. Load reverses the same mapping.
        If chkDisableFirewall.Checked = True Then
            m_connection.useFirewall = 0
        Else
            m_connection.useFirewall = 1
        End If
        If chkPassiveMode.Checked = True Then
            m_connection.passiveMode = 1
        Else
            m_connection.passiveMode = 0
        End If
        m_connection.startPage = cboStartPage.Text
        If chkKeepAlive.Checked = True Then
            m_connection.keepAlive = keepAlive
        Else
            m_connection.keepAlive = 0
        End If
        ' Set only after every field is written, so a caller seeing True gets a fully updated
        ' connection.
        blnOkPressed = True
        blnConnectPressed = False
        ' A closed modal dialog stays alive, so the caller can still read blnOkPressed, blnConnectPressed and
        ' the updated connection.
        Me.Close()
    End Sub

    Private Sub butConnect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butConnect.Click

        ' The OK handler sets blnConnectPressed to False, so the flag has to be raised after it
        ' returns, not before.
        butOK_Click(Nothing, Nothing)
        blnConnectPressed = True

    End Sub

    ''' <summary>
    ''' Closes without touching m_connection; both flags False tell the caller nothing was saved.
    ''' </summary>
    Private Sub butCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles butCancel.Click
        blnOkPressed = False
        blnConnectPressed = False
        Me.Close()
    End Sub

    Private Sub FormConnection_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitPresets()

        txtEntryName.Text = m_connection.entryName
        txtHost.Text = m_connection.hostName
        txtPort.Text = CType(m_connection.port, String)
        txtUsername.Text = m_connection.username
        txtPassword.Text = m_connection.password
        txtLocalDir.Text = m_connection.localDir
        txtRemoteDir.Text = m_connection.remoteDir
        ' Only 1 counts as on for firewall and passive mode; any other stored value shows the
        ' disable box checked and passive mode off.
        If m_connection.useFirewall = 1 Then
            chkDisableFirewall.Checked = False
        Else
            chkDisableFirewall.Checked = True
        End If
        If m_connection.passiveMode = 1 Then
            chkPassiveMode.Checked = True
        Else
            chkPassiveMode.Checked = False
        End If
        cboStartPage.Text = m_connection.startPage
        ' Only positive values show keep-alive as checked; the text box still gets the raw number.
        chkKeepAlive.Checked = (m_connection.keepAlive > 0)
        txtKeepAlive.Text = CType(m_connection.keepAlive, String)

    End Sub

    ''' <summary>
    ''' Choosing the blank first profile clears host, start page and remote directory.
    ''' </summary>
    Private Sub cboProfile_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboProfile.SelectedIndexChanged
        Dim con As ConnectionPreset
        con = CType(colPresets(cboProfile.SelectedIndex + 1), ConnectionPreset)

        cboStartPage.Text = con.m_startPage
        txtHost.Text = con.m_ftpAddress
        txtRemoteDir.Text = con.m_remoteDir
        ' Credentials are copied only when the preset has them; the fixed presets carry none, so
        ' typed credentials survive those choices.
        If con.m_username <> "" Then
            txtUsername.Text = con.m_username
        End If
        If con.m_password <> "" Then
            txtPassword.Text = con.m_password
        End If

    End Sub

    Private Sub ButBrowse_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButBrowse.Click
        Dim sys As New LMFTPUtilWRP.CLMSystem
        Dim folder As String
        ' Browse gets the window handle and fills folder; an empty result leaves the current local
        ' directory.
        sys.Browse(Me.Handle, folder)
        If folder <> "" Then
            txtLocalDir.Text = folder
        End If
    End Sub

    ''' <summary>
    ''' The help button and F1 both end here, opening help topic 2 through the main form.
    ''' </summary>
    Private Sub HelpDlg()
        m_frmmain.OpenHelp(2)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormConnection_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested
        HelpDlg()
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Returning True marks the key as handled. Escape and Enter then go only through these
        ' handlers, and validation runs on Enter; Enter on a focused button clicks that button.
        If keyData = Keys.Escape Then
            butCancel_Click(Nothing, Nothing)
            Return True
        ElseIf keyData = Keys.Enter And Not TypeOf ActiveControl Is Button Then
            butOK_Click(Nothing, Nothing)
            Return True

        End If

        ' Every other key, such as Tab, keeps the standard dialog handling.
        Return MyBase.ProcessDialogKey(keyData)
    End Function
    Private Sub Label11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Unchecking resets the text to 0, matching what OK stores; checking re-enables editing
    ''' without changing the text.
    ''' </summary>
    Private Sub chkKeepAlive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkKeepAlive.CheckedChanged
        txtKeepAlive.Enabled = chkKeepAlive.Checked
        If chkKeepAlive.Checked = False Then
            txtKeepAlive.Text = "0"
        End If
    End Sub
End Class
