<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormConfig
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtFirewallAddress As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents chkConfirmDisconnect As System.Windows.Forms.CheckBox
    Friend WithEvents txtFirewallPort As System.Windows.Forms.TextBox
    Friend WithEvents txtMaxFileSize As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents radOpenExecute As System.Windows.Forms.RadioButton
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents radUpload As System.Windows.Forms.RadioButton
    Friend WithEvents panFirewall As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents radBinary As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents radText As System.Windows.Forms.RadioButton
    Friend WithEvents lbTextExtensions As System.Windows.Forms.ListBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents butAdd As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents butRemove As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cboTypeFirewall As System.Windows.Forms.ComboBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormConfig))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.panFirewall = New System.Windows.Forms.Panel
        Me.txtPassword = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtUsername = New System.Windows.Forms.TextBox
        Me.txtFirewallPort = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtFirewallAddress = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboTypeFirewall = New System.Windows.Forms.ComboBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.butRemove = New System.Windows.Forms.Button
        Me.butAdd = New System.Windows.Forms.Button
        Me.lbTextExtensions = New System.Windows.Forms.ListBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.radText = New System.Windows.Forms.RadioButton
        Me.radBinary = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.butOK = New System.Windows.Forms.Button
        Me.butCancel = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.radUpload = New System.Windows.Forms.RadioButton
        Me.radOpenExecute = New System.Windows.Forms.RadioButton
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtMaxFileSize = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.chkConfirmDisconnect = New System.Windows.Forms.CheckBox
        Me.ButHelp = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.panFirewall.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.AccessibleDescription = CType(resources.GetObject("GroupBox1.AccessibleDescription"), String)
        Me.GroupBox1.AccessibleName = CType(resources.GetObject("GroupBox1.AccessibleName"), String)
        Me.GroupBox1.Anchor = CType(resources.GetObject("GroupBox1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox1.BackgroundImage = CType(resources.GetObject("GroupBox1.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.panFirewall, Me.Label1, Me.cboTypeFirewall})
        Me.GroupBox1.Dock = CType(resources.GetObject("GroupBox1.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox1.Enabled = CType(resources.GetObject("GroupBox1.Enabled"), Boolean)
        Me.GroupBox1.Font = CType(resources.GetObject("GroupBox1.Font"), System.Drawing.Font)
        Me.GroupBox1.ImeMode = CType(resources.GetObject("GroupBox1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox1.Location = CType(resources.GetObject("GroupBox1.Location"), System.Drawing.Point)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = CType(resources.GetObject("GroupBox1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox1.Size = CType(resources.GetObject("GroupBox1.Size"), System.Drawing.Size)
        Me.GroupBox1.TabIndex = CType(resources.GetObject("GroupBox1.TabIndex"), Integer)
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = resources.GetString("GroupBox1.Text")
        Me.GroupBox1.Visible = CType(resources.GetObject("GroupBox1.Visible"), Boolean)
        '
        'panFirewall
        '
        Me.panFirewall.AccessibleDescription = CType(resources.GetObject("panFirewall.AccessibleDescription"), String)
        Me.panFirewall.AccessibleName = CType(resources.GetObject("panFirewall.AccessibleName"), String)
        Me.panFirewall.Anchor = CType(resources.GetObject("panFirewall.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panFirewall.AutoScroll = CType(resources.GetObject("panFirewall.AutoScroll"), Boolean)
        Me.panFirewall.AutoScrollMargin = CType(resources.GetObject("panFirewall.AutoScrollMargin"), System.Drawing.Size)
        Me.panFirewall.AutoScrollMinSize = CType(resources.GetObject("panFirewall.AutoScrollMinSize"), System.Drawing.Size)
        Me.panFirewall.BackgroundImage = CType(resources.GetObject("panFirewall.BackgroundImage"), System.Drawing.Image)
        Me.panFirewall.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtPassword, Me.Label5, Me.txtUsername, Me.txtFirewallPort, Me.Label4, Me.Label3, Me.txtFirewallAddress, Me.Label2})
        Me.panFirewall.Dock = CType(resources.GetObject("panFirewall.Dock"), System.Windows.Forms.DockStyle)
        Me.panFirewall.Enabled = CType(resources.GetObject("panFirewall.Enabled"), Boolean)
        Me.panFirewall.Font = CType(resources.GetObject("panFirewall.Font"), System.Drawing.Font)
        Me.panFirewall.ImeMode = CType(resources.GetObject("panFirewall.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panFirewall.Location = CType(resources.GetObject("panFirewall.Location"), System.Drawing.Point)
        Me.panFirewall.Name = "panFirewall"
        Me.panFirewall.RightToLeft = CType(resources.GetObject("panFirewall.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panFirewall.Size = CType(resources.GetObject("panFirewall.Size"), System.Drawing.Size)
        Me.panFirewall.TabIndex = CType(resources.GetObject("panFirewall.TabIndex"), Integer)
        Me.panFirewall.Text = resources.GetString("panFirewall.Text")
        Me.panFirewall.Visible = CType(resources.GetObject("panFirewall.Visible"), Boolean)
        '
        'txtPassword
        '
        Me.txtPassword.AccessibleDescription = CType(resources.GetObject("txtPassword.AccessibleDescription"), String)
        Me.txtPassword.AccessibleName = CType(resources.GetObject("txtPassword.AccessibleName"), String)
        Me.txtPassword.Anchor = CType(resources.GetObject("txtPassword.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPassword.AutoSize = CType(resources.GetObject("txtPassword.AutoSize"), Boolean)
        Me.txtPassword.BackgroundImage = CType(resources.GetObject("txtPassword.BackgroundImage"), System.Drawing.Image)
        Me.txtPassword.Dock = CType(resources.GetObject("txtPassword.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPassword.Enabled = CType(resources.GetObject("txtPassword.Enabled"), Boolean)
        Me.txtPassword.Font = CType(resources.GetObject("txtPassword.Font"), System.Drawing.Font)
        Me.txtPassword.ImeMode = CType(resources.GetObject("txtPassword.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPassword.Location = CType(resources.GetObject("txtPassword.Location"), System.Drawing.Point)
        Me.txtPassword.MaxLength = CType(resources.GetObject("txtPassword.MaxLength"), Integer)
        Me.txtPassword.Multiline = CType(resources.GetObject("txtPassword.Multiline"), Boolean)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.PasswordChar = CType(resources.GetObject("txtPassword.PasswordChar"), Char)
        Me.txtPassword.RightToLeft = CType(resources.GetObject("txtPassword.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPassword.ScrollBars = CType(resources.GetObject("txtPassword.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPassword.Size = CType(resources.GetObject("txtPassword.Size"), System.Drawing.Size)
        Me.txtPassword.TabIndex = CType(resources.GetObject("txtPassword.TabIndex"), Integer)
        Me.txtPassword.Text = resources.GetString("txtPassword.Text")
        Me.txtPassword.TextAlign = CType(resources.GetObject("txtPassword.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtPassword.Visible = CType(resources.GetObject("txtPassword.Visible"), Boolean)
        Me.txtPassword.WordWrap = CType(resources.GetObject("txtPassword.WordWrap"), Boolean)
        '
        'Label5
        '
        Me.Label5.AccessibleDescription = CType(resources.GetObject("Label5.AccessibleDescription"), String)
        Me.Label5.AccessibleName = CType(resources.GetObject("Label5.AccessibleName"), String)
        Me.Label5.Anchor = CType(resources.GetObject("Label5.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = CType(resources.GetObject("Label5.AutoSize"), Boolean)
        Me.Label5.Dock = CType(resources.GetObject("Label5.Dock"), System.Windows.Forms.DockStyle)
        Me.Label5.Enabled = CType(resources.GetObject("Label5.Enabled"), Boolean)
        Me.Label5.Font = CType(resources.GetObject("Label5.Font"), System.Drawing.Font)
        Me.Label5.Image = CType(resources.GetObject("Label5.Image"), System.Drawing.Image)
        Me.Label5.ImageAlign = CType(resources.GetObject("Label5.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label5.ImageIndex = CType(resources.GetObject("Label5.ImageIndex"), Integer)
        Me.Label5.ImeMode = CType(resources.GetObject("Label5.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label5.Location = CType(resources.GetObject("Label5.Location"), System.Drawing.Point)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = CType(resources.GetObject("Label5.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label5.Size = CType(resources.GetObject("Label5.Size"), System.Drawing.Size)
        Me.Label5.TabIndex = CType(resources.GetObject("Label5.TabIndex"), Integer)
        Me.Label5.Text = resources.GetString("Label5.Text")
        Me.Label5.TextAlign = CType(resources.GetObject("Label5.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label5.Visible = CType(resources.GetObject("Label5.Visible"), Boolean)
        '
        'txtUsername
        '
        Me.txtUsername.AccessibleDescription = CType(resources.GetObject("txtUsername.AccessibleDescription"), String)
        Me.txtUsername.AccessibleName = CType(resources.GetObject("txtUsername.AccessibleName"), String)
        Me.txtUsername.Anchor = CType(resources.GetObject("txtUsername.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtUsername.AutoSize = CType(resources.GetObject("txtUsername.AutoSize"), Boolean)
        Me.txtUsername.BackgroundImage = CType(resources.GetObject("txtUsername.BackgroundImage"), System.Drawing.Image)
        Me.txtUsername.Dock = CType(resources.GetObject("txtUsername.Dock"), System.Windows.Forms.DockStyle)
        Me.txtUsername.Enabled = CType(resources.GetObject("txtUsername.Enabled"), Boolean)
        Me.txtUsername.Font = CType(resources.GetObject("txtUsername.Font"), System.Drawing.Font)
        Me.txtUsername.ImeMode = CType(resources.GetObject("txtUsername.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtUsername.Location = CType(resources.GetObject("txtUsername.Location"), System.Drawing.Point)
        Me.txtUsername.MaxLength = CType(resources.GetObject("txtUsername.MaxLength"), Integer)
        Me.txtUsername.Multiline = CType(resources.GetObject("txtUsername.Multiline"), Boolean)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.PasswordChar = CType(resources.GetObject("txtUsername.PasswordChar"), Char)
        Me.txtUsername.RightToLeft = CType(resources.GetObject("txtUsername.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtUsername.ScrollBars = CType(resources.GetObject("txtUsername.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtUsername.Size = CType(resources.GetObject("txtUsername.Size"), System.Drawing.Size)
        Me.txtUsername.TabIndex = CType(resources.GetObject("txtUsername.TabIndex"), Integer)
        Me.txtUsername.Text = resources.GetString("txtUsername.Text")
        Me.txtUsername.TextAlign = CType(resources.GetObject("txtUsername.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtUsername.Visible = CType(resources.GetObject("txtUsername.Visible"), Boolean)
        Me.txtUsername.WordWrap = CType(resources.GetObject("txtUsername.WordWrap"), Boolean)
        '
        'txtFirewallPort
        '
        Me.txtFirewallPort.AccessibleDescription = CType(resources.GetObject("txtFirewallPort.AccessibleDescription"), String)
        Me.txtFirewallPort.AccessibleName = CType(resources.GetObject("txtFirewallPort.AccessibleName"), String)
        Me.txtFirewallPort.Anchor = CType(resources.GetObject("txtFirewallPort.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFirewallPort.AutoSize = CType(resources.GetObject("txtFirewallPort.AutoSize"), Boolean)
        Me.txtFirewallPort.BackgroundImage = CType(resources.GetObject("txtFirewallPort.BackgroundImage"), System.Drawing.Image)
        Me.txtFirewallPort.Dock = CType(resources.GetObject("txtFirewallPort.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFirewallPort.Enabled = CType(resources.GetObject("txtFirewallPort.Enabled"), Boolean)
        Me.txtFirewallPort.Font = CType(resources.GetObject("txtFirewallPort.Font"), System.Drawing.Font)
        Me.txtFirewallPort.ImeMode = CType(resources.GetObject("txtFirewallPort.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFirewallPort.Location = CType(resources.GetObject("txtFirewallPort.Location"), System.Drawing.Point)
        Me.txtFirewallPort.MaxLength = CType(resources.GetObject("txtFirewallPort.MaxLength"), Integer)
        Me.txtFirewallPort.Multiline = CType(resources.GetObject("txtFirewallPort.Multiline"), Boolean)
        Me.txtFirewallPort.Name = "txtFirewallPort"
        Me.txtFirewallPort.PasswordChar = CType(resources.GetObject("txtFirewallPort.PasswordChar"), Char)
        Me.txtFirewallPort.RightToLeft = CType(resources.GetObject("txtFirewallPort.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFirewallPort.ScrollBars = CType(resources.GetObject("txtFirewallPort.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFirewallPort.Size = CType(resources.GetObject("txtFirewallPort.Size"), System.Drawing.Size)
        Me.txtFirewallPort.TabIndex = CType(resources.GetObject("txtFirewallPort.TabIndex"), Integer)
        Me.txtFirewallPort.Text = resources.GetString("txtFirewallPort.Text")
        Me.txtFirewallPort.TextAlign = CType(resources.GetObject("txtFirewallPort.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtFirewallPort.Visible = CType(resources.GetObject("txtFirewallPort.Visible"), Boolean)
        Me.txtFirewallPort.WordWrap = CType(resources.GetObject("txtFirewallPort.WordWrap"), Boolean)
        '
        'Label4
        '
        Me.Label4.AccessibleDescription = CType(resources.GetObject("Label4.AccessibleDescription"), String)
        Me.Label4.AccessibleName = CType(resources.GetObject("Label4.AccessibleName"), String)
        Me.Label4.Anchor = CType(resources.GetObject("Label4.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label4.AutoSize = CType(resources.GetObject("Label4.AutoSize"), Boolean)
        Me.Label4.Dock = CType(resources.GetObject("Label4.Dock"), System.Windows.Forms.DockStyle)
        Me.Label4.Enabled = CType(resources.GetObject("Label4.Enabled"), Boolean)
        Me.Label4.Font = CType(resources.GetObject("Label4.Font"), System.Drawing.Font)
        Me.Label4.Image = CType(resources.GetObject("Label4.Image"), System.Drawing.Image)
        Me.Label4.ImageAlign = CType(resources.GetObject("Label4.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label4.ImageIndex = CType(resources.GetObject("Label4.ImageIndex"), Integer)
        Me.Label4.ImeMode = CType(resources.GetObject("Label4.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label4.Location = CType(resources.GetObject("Label4.Location"), System.Drawing.Point)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = CType(resources.GetObject("Label4.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label4.Size = CType(resources.GetObject("Label4.Size"), System.Drawing.Size)
        Me.Label4.TabIndex = CType(resources.GetObject("Label4.TabIndex"), Integer)
        Me.Label4.Text = resources.GetString("Label4.Text")
        Me.Label4.TextAlign = CType(resources.GetObject("Label4.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label4.Visible = CType(resources.GetObject("Label4.Visible"), Boolean)
        '
        'Label3
        '
        Me.Label3.AccessibleDescription = CType(resources.GetObject("Label3.AccessibleDescription"), String)
        Me.Label3.AccessibleName = CType(resources.GetObject("Label3.AccessibleName"), String)
        Me.Label3.Anchor = CType(resources.GetObject("Label3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label3.AutoSize = CType(resources.GetObject("Label3.AutoSize"), Boolean)
        Me.Label3.Dock = CType(resources.GetObject("Label3.Dock"), System.Windows.Forms.DockStyle)
        Me.Label3.Enabled = CType(resources.GetObject("Label3.Enabled"), Boolean)
        Me.Label3.Font = CType(resources.GetObject("Label3.Font"), System.Drawing.Font)
        Me.Label3.Image = CType(resources.GetObject("Label3.Image"), System.Drawing.Image)
        Me.Label3.ImageAlign = CType(resources.GetObject("Label3.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label3.ImageIndex = CType(resources.GetObject("Label3.ImageIndex"), Integer)
        Me.Label3.ImeMode = CType(resources.GetObject("Label3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label3.Location = CType(resources.GetObject("Label3.Location"), System.Drawing.Point)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = CType(resources.GetObject("Label3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label3.Size = CType(resources.GetObject("Label3.Size"), System.Drawing.Size)
        Me.Label3.TabIndex = CType(resources.GetObject("Label3.TabIndex"), Integer)
        Me.Label3.Text = resources.GetString("Label3.Text")
        Me.Label3.TextAlign = CType(resources.GetObject("Label3.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label3.Visible = CType(resources.GetObject("Label3.Visible"), Boolean)
        '
        'txtFirewallAddress
        '
        Me.txtFirewallAddress.AccessibleDescription = CType(resources.GetObject("txtFirewallAddress.AccessibleDescription"), String)
        Me.txtFirewallAddress.AccessibleName = CType(resources.GetObject("txtFirewallAddress.AccessibleName"), String)
        Me.txtFirewallAddress.Anchor = CType(resources.GetObject("txtFirewallAddress.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtFirewallAddress.AutoSize = CType(resources.GetObject("txtFirewallAddress.AutoSize"), Boolean)
        Me.txtFirewallAddress.BackgroundImage = CType(resources.GetObject("txtFirewallAddress.BackgroundImage"), System.Drawing.Image)
        Me.txtFirewallAddress.Dock = CType(resources.GetObject("txtFirewallAddress.Dock"), System.Windows.Forms.DockStyle)
        Me.txtFirewallAddress.Enabled = CType(resources.GetObject("txtFirewallAddress.Enabled"), Boolean)
        Me.txtFirewallAddress.Font = CType(resources.GetObject("txtFirewallAddress.Font"), System.Drawing.Font)
        Me.txtFirewallAddress.ImeMode = CType(resources.GetObject("txtFirewallAddress.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtFirewallAddress.Location = CType(resources.GetObject("txtFirewallAddress.Location"), System.Drawing.Point)
        Me.txtFirewallAddress.MaxLength = CType(resources.GetObject("txtFirewallAddress.MaxLength"), Integer)
        Me.txtFirewallAddress.Multiline = CType(resources.GetObject("txtFirewallAddress.Multiline"), Boolean)
        Me.txtFirewallAddress.Name = "txtFirewallAddress"
        Me.txtFirewallAddress.PasswordChar = CType(resources.GetObject("txtFirewallAddress.PasswordChar"), Char)
        Me.txtFirewallAddress.RightToLeft = CType(resources.GetObject("txtFirewallAddress.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtFirewallAddress.ScrollBars = CType(resources.GetObject("txtFirewallAddress.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtFirewallAddress.Size = CType(resources.GetObject("txtFirewallAddress.Size"), System.Drawing.Size)
        Me.txtFirewallAddress.TabIndex = CType(resources.GetObject("txtFirewallAddress.TabIndex"), Integer)
        Me.txtFirewallAddress.Text = resources.GetString("txtFirewallAddress.Text")
        Me.txtFirewallAddress.TextAlign = CType(resources.GetObject("txtFirewallAddress.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtFirewallAddress.Visible = CType(resources.GetObject("txtFirewallAddress.Visible"), Boolean)
        Me.txtFirewallAddress.WordWrap = CType(resources.GetObject("txtFirewallAddress.WordWrap"), Boolean)
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = CType(resources.GetObject("Label2.AccessibleDescription"), String)
        Me.Label2.AccessibleName = CType(resources.GetObject("Label2.AccessibleName"), String)
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CType(resources.GetObject("Label2.AutoSize"), Boolean)
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CType(resources.GetObject("Label2.Enabled"), Boolean)
        Me.Label2.Font = CType(resources.GetObject("Label2.Font"), System.Drawing.Font)
        Me.Label2.Image = CType(resources.GetObject("Label2.Image"), System.Drawing.Image)
        Me.Label2.ImageAlign = CType(resources.GetObject("Label2.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label2.ImageIndex = CType(resources.GetObject("Label2.ImageIndex"), Integer)
        Me.Label2.ImeMode = CType(resources.GetObject("Label2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label2.Location = CType(resources.GetObject("Label2.Location"), System.Drawing.Point)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = CType(resources.GetObject("Label2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label2.Size = CType(resources.GetObject("Label2.Size"), System.Drawing.Size)
        Me.Label2.TabIndex = CType(resources.GetObject("Label2.TabIndex"), Integer)
        Me.Label2.Text = resources.GetString("Label2.Text")
        Me.Label2.TextAlign = CType(resources.GetObject("Label2.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label2.Visible = CType(resources.GetObject("Label2.Visible"), Boolean)
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = CType(resources.GetObject("Label1.AccessibleDescription"), String)
        Me.Label1.AccessibleName = CType(resources.GetObject("Label1.AccessibleName"), String)
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CType(resources.GetObject("Label1.AutoSize"), Boolean)
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CType(resources.GetObject("Label1.Enabled"), Boolean)
        Me.Label1.Font = CType(resources.GetObject("Label1.Font"), System.Drawing.Font)
        Me.Label1.Image = CType(resources.GetObject("Label1.Image"), System.Drawing.Image)
        Me.Label1.ImageAlign = CType(resources.GetObject("Label1.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label1.ImageIndex = CType(resources.GetObject("Label1.ImageIndex"), Integer)
        Me.Label1.ImeMode = CType(resources.GetObject("Label1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label1.Location = CType(resources.GetObject("Label1.Location"), System.Drawing.Point)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = CType(resources.GetObject("Label1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label1.Size = CType(resources.GetObject("Label1.Size"), System.Drawing.Size)
        Me.Label1.TabIndex = CType(resources.GetObject("Label1.TabIndex"), Integer)
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = CType(resources.GetObject("Label1.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label1.Visible = CType(resources.GetObject("Label1.Visible"), Boolean)
        '
        'cboTypeFirewall
        '
        Me.cboTypeFirewall.AccessibleDescription = CType(resources.GetObject("cboTypeFirewall.AccessibleDescription"), String)
        Me.cboTypeFirewall.AccessibleName = CType(resources.GetObject("cboTypeFirewall.AccessibleName"), String)
        Me.cboTypeFirewall.Anchor = CType(resources.GetObject("cboTypeFirewall.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboTypeFirewall.BackgroundImage = CType(resources.GetObject("cboTypeFirewall.BackgroundImage"), System.Drawing.Image)
        Me.cboTypeFirewall.Dock = CType(resources.GetObject("cboTypeFirewall.Dock"), System.Windows.Forms.DockStyle)
        Me.cboTypeFirewall.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboTypeFirewall.Enabled = CType(resources.GetObject("cboTypeFirewall.Enabled"), Boolean)
        Me.cboTypeFirewall.Font = CType(resources.GetObject("cboTypeFirewall.Font"), System.Drawing.Font)
        Me.cboTypeFirewall.ImeMode = CType(resources.GetObject("cboTypeFirewall.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboTypeFirewall.IntegralHeight = CType(resources.GetObject("cboTypeFirewall.IntegralHeight"), Boolean)
        Me.cboTypeFirewall.ItemHeight = CType(resources.GetObject("cboTypeFirewall.ItemHeight"), Integer)
        Me.cboTypeFirewall.Items.AddRange(New Object() {resources.GetString("cboTypeFirewall.Items.Items"), resources.GetString("cboTypeFirewall.Items.Items1"), resources.GetString("cboTypeFirewall.Items.Items2")})
        Me.cboTypeFirewall.Location = CType(resources.GetObject("cboTypeFirewall.Location"), System.Drawing.Point)
        Me.cboTypeFirewall.MaxDropDownItems = CType(resources.GetObject("cboTypeFirewall.MaxDropDownItems"), Integer)
        Me.cboTypeFirewall.MaxLength = CType(resources.GetObject("cboTypeFirewall.MaxLength"), Integer)
        Me.cboTypeFirewall.Name = "cboTypeFirewall"
        Me.cboTypeFirewall.RightToLeft = CType(resources.GetObject("cboTypeFirewall.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboTypeFirewall.Size = CType(resources.GetObject("cboTypeFirewall.Size"), System.Drawing.Size)
        Me.cboTypeFirewall.TabIndex = CType(resources.GetObject("cboTypeFirewall.TabIndex"), Integer)
        Me.cboTypeFirewall.Text = resources.GetString("cboTypeFirewall.Text")
        Me.cboTypeFirewall.Visible = CType(resources.GetObject("cboTypeFirewall.Visible"), Boolean)
        '
        'GroupBox2
        '
        Me.GroupBox2.AccessibleDescription = CType(resources.GetObject("GroupBox2.AccessibleDescription"), String)
        Me.GroupBox2.AccessibleName = CType(resources.GetObject("GroupBox2.AccessibleName"), String)
        Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.butRemove, Me.butAdd, Me.lbTextExtensions, Me.Label7, Me.radText, Me.radBinary, Me.Label6})
        Me.GroupBox2.Dock = CType(resources.GetObject("GroupBox2.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox2.Enabled = CType(resources.GetObject("GroupBox2.Enabled"), Boolean)
        Me.GroupBox2.Font = CType(resources.GetObject("GroupBox2.Font"), System.Drawing.Font)
        Me.GroupBox2.ImeMode = CType(resources.GetObject("GroupBox2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox2.Location = CType(resources.GetObject("GroupBox2.Location"), System.Drawing.Point)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = CType(resources.GetObject("GroupBox2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox2.Size = CType(resources.GetObject("GroupBox2.Size"), System.Drawing.Size)
        Me.GroupBox2.TabIndex = CType(resources.GetObject("GroupBox2.TabIndex"), Integer)
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = resources.GetString("GroupBox2.Text")
        Me.GroupBox2.Visible = CType(resources.GetObject("GroupBox2.Visible"), Boolean)
        '
        'butRemove
        '
        Me.butRemove.AccessibleDescription = CType(resources.GetObject("butRemove.AccessibleDescription"), String)
        Me.butRemove.AccessibleName = CType(resources.GetObject("butRemove.AccessibleName"), String)
        Me.butRemove.Anchor = CType(resources.GetObject("butRemove.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butRemove.BackgroundImage = CType(resources.GetObject("butRemove.BackgroundImage"), System.Drawing.Image)
        Me.butRemove.Dock = CType(resources.GetObject("butRemove.Dock"), System.Windows.Forms.DockStyle)
        Me.butRemove.Enabled = CType(resources.GetObject("butRemove.Enabled"), Boolean)
        Me.butRemove.FlatStyle = CType(resources.GetObject("butRemove.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butRemove.Font = CType(resources.GetObject("butRemove.Font"), System.Drawing.Font)
        Me.butRemove.Image = CType(resources.GetObject("butRemove.Image"), System.Drawing.Image)
        Me.butRemove.ImageAlign = CType(resources.GetObject("butRemove.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butRemove.ImageIndex = CType(resources.GetObject("butRemove.ImageIndex"), Integer)
        Me.butRemove.ImeMode = CType(resources.GetObject("butRemove.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butRemove.Location = CType(resources.GetObject("butRemove.Location"), System.Drawing.Point)
        Me.butRemove.Name = "butRemove"
        Me.butRemove.RightToLeft = CType(resources.GetObject("butRemove.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butRemove.Size = CType(resources.GetObject("butRemove.Size"), System.Drawing.Size)
        Me.butRemove.TabIndex = CType(resources.GetObject("butRemove.TabIndex"), Integer)
        Me.butRemove.Text = resources.GetString("butRemove.Text")
        Me.butRemove.TextAlign = CType(resources.GetObject("butRemove.TextAlign"), System.Drawing.ContentAlignment)
        Me.butRemove.Visible = CType(resources.GetObject("butRemove.Visible"), Boolean)
        '
        'butAdd
        '
        Me.butAdd.AccessibleDescription = CType(resources.GetObject("butAdd.AccessibleDescription"), String)
        Me.butAdd.AccessibleName = CType(resources.GetObject("butAdd.AccessibleName"), String)
        Me.butAdd.Anchor = CType(resources.GetObject("butAdd.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butAdd.BackgroundImage = CType(resources.GetObject("butAdd.BackgroundImage"), System.Drawing.Image)
        Me.butAdd.Dock = CType(resources.GetObject("butAdd.Dock"), System.Windows.Forms.DockStyle)
        Me.butAdd.Enabled = CType(resources.GetObject("butAdd.Enabled"), Boolean)
        Me.butAdd.FlatStyle = CType(resources.GetObject("butAdd.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butAdd.Font = CType(resources.GetObject("butAdd.Font"), System.Drawing.Font)
        Me.butAdd.Image = CType(resources.GetObject("butAdd.Image"), System.Drawing.Image)
        Me.butAdd.ImageAlign = CType(resources.GetObject("butAdd.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butAdd.ImageIndex = CType(resources.GetObject("butAdd.ImageIndex"), Integer)
        Me.butAdd.ImeMode = CType(resources.GetObject("butAdd.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butAdd.Location = CType(resources.GetObject("butAdd.Location"), System.Drawing.Point)
        Me.butAdd.Name = "butAdd"
        Me.butAdd.RightToLeft = CType(resources.GetObject("butAdd.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butAdd.Size = CType(resources.GetObject("butAdd.Size"), System.Drawing.Size)
        Me.butAdd.TabIndex = CType(resources.GetObject("butAdd.TabIndex"), Integer)
        Me.butAdd.Text = resources.GetString("butAdd.Text")
        Me.butAdd.TextAlign = CType(resources.GetObject("butAdd.TextAlign"), System.Drawing.ContentAlignment)
        Me.butAdd.Visible = CType(resources.GetObject("butAdd.Visible"), Boolean)
        '
        'lbTextExtensions
        '
        Me.lbTextExtensions.AccessibleDescription = CType(resources.GetObject("lbTextExtensions.AccessibleDescription"), String)
        Me.lbTextExtensions.AccessibleName = CType(resources.GetObject("lbTextExtensions.AccessibleName"), String)
        Me.lbTextExtensions.Anchor = CType(resources.GetObject("lbTextExtensions.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lbTextExtensions.BackgroundImage = CType(resources.GetObject("lbTextExtensions.BackgroundImage"), System.Drawing.Image)
        Me.lbTextExtensions.ColumnWidth = CType(resources.GetObject("lbTextExtensions.ColumnWidth"), Integer)
        Me.lbTextExtensions.Dock = CType(resources.GetObject("lbTextExtensions.Dock"), System.Windows.Forms.DockStyle)
        Me.lbTextExtensions.Enabled = CType(resources.GetObject("lbTextExtensions.Enabled"), Boolean)
        Me.lbTextExtensions.Font = CType(resources.GetObject("lbTextExtensions.Font"), System.Drawing.Font)
        Me.lbTextExtensions.HorizontalExtent = CType(resources.GetObject("lbTextExtensions.HorizontalExtent"), Integer)
        Me.lbTextExtensions.HorizontalScrollbar = CType(resources.GetObject("lbTextExtensions.HorizontalScrollbar"), Boolean)
        Me.lbTextExtensions.ImeMode = CType(resources.GetObject("lbTextExtensions.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lbTextExtensions.IntegralHeight = CType(resources.GetObject("lbTextExtensions.IntegralHeight"), Boolean)
        Me.lbTextExtensions.ItemHeight = CType(resources.GetObject("lbTextExtensions.ItemHeight"), Integer)
        Me.lbTextExtensions.Location = CType(resources.GetObject("lbTextExtensions.Location"), System.Drawing.Point)
        Me.lbTextExtensions.Name = "lbTextExtensions"
        Me.lbTextExtensions.RightToLeft = CType(resources.GetObject("lbTextExtensions.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lbTextExtensions.ScrollAlwaysVisible = CType(resources.GetObject("lbTextExtensions.ScrollAlwaysVisible"), Boolean)
        Me.lbTextExtensions.Size = CType(resources.GetObject("lbTextExtensions.Size"), System.Drawing.Size)
        Me.lbTextExtensions.TabIndex = CType(resources.GetObject("lbTextExtensions.TabIndex"), Integer)
        Me.lbTextExtensions.Visible = CType(resources.GetObject("lbTextExtensions.Visible"), Boolean)
        '
        'Label7
        '
        Me.Label7.AccessibleDescription = CType(resources.GetObject("Label7.AccessibleDescription"), String)
        Me.Label7.AccessibleName = CType(resources.GetObject("Label7.AccessibleName"), String)
        Me.Label7.Anchor = CType(resources.GetObject("Label7.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label7.AutoSize = CType(resources.GetObject("Label7.AutoSize"), Boolean)
        Me.Label7.Dock = CType(resources.GetObject("Label7.Dock"), System.Windows.Forms.DockStyle)
        Me.Label7.Enabled = CType(resources.GetObject("Label7.Enabled"), Boolean)
        Me.Label7.Font = CType(resources.GetObject("Label7.Font"), System.Drawing.Font)
        Me.Label7.Image = CType(resources.GetObject("Label7.Image"), System.Drawing.Image)
        Me.Label7.ImageAlign = CType(resources.GetObject("Label7.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label7.ImageIndex = CType(resources.GetObject("Label7.ImageIndex"), Integer)
        Me.Label7.ImeMode = CType(resources.GetObject("Label7.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label7.Location = CType(resources.GetObject("Label7.Location"), System.Drawing.Point)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = CType(resources.GetObject("Label7.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label7.Size = CType(resources.GetObject("Label7.Size"), System.Drawing.Size)
        Me.Label7.TabIndex = CType(resources.GetObject("Label7.TabIndex"), Integer)
        Me.Label7.Text = resources.GetString("Label7.Text")
        Me.Label7.TextAlign = CType(resources.GetObject("Label7.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label7.Visible = CType(resources.GetObject("Label7.Visible"), Boolean)
        '
        'radText
        '
        Me.radText.AccessibleDescription = CType(resources.GetObject("radText.AccessibleDescription"), String)
        Me.radText.AccessibleName = CType(resources.GetObject("radText.AccessibleName"), String)
        Me.radText.Anchor = CType(resources.GetObject("radText.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radText.Appearance = CType(resources.GetObject("radText.Appearance"), System.Windows.Forms.Appearance)
        Me.radText.BackgroundImage = CType(resources.GetObject("radText.BackgroundImage"), System.Drawing.Image)
        Me.radText.CheckAlign = CType(resources.GetObject("radText.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radText.Dock = CType(resources.GetObject("radText.Dock"), System.Windows.Forms.DockStyle)
        Me.radText.Enabled = CType(resources.GetObject("radText.Enabled"), Boolean)
        Me.radText.FlatStyle = CType(resources.GetObject("radText.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radText.Font = CType(resources.GetObject("radText.Font"), System.Drawing.Font)
        Me.radText.Image = CType(resources.GetObject("radText.Image"), System.Drawing.Image)
        Me.radText.ImageAlign = CType(resources.GetObject("radText.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radText.ImageIndex = CType(resources.GetObject("radText.ImageIndex"), Integer)
        Me.radText.ImeMode = CType(resources.GetObject("radText.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radText.Location = CType(resources.GetObject("radText.Location"), System.Drawing.Point)
        Me.radText.Name = "radText"
        Me.radText.RightToLeft = CType(resources.GetObject("radText.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radText.Size = CType(resources.GetObject("radText.Size"), System.Drawing.Size)
        Me.radText.TabIndex = CType(resources.GetObject("radText.TabIndex"), Integer)
        Me.radText.Text = resources.GetString("radText.Text")
        Me.radText.TextAlign = CType(resources.GetObject("radText.TextAlign"), System.Drawing.ContentAlignment)
        Me.radText.Visible = CType(resources.GetObject("radText.Visible"), Boolean)
        '
        'radBinary
        '
        Me.radBinary.AccessibleDescription = CType(resources.GetObject("radBinary.AccessibleDescription"), String)
        Me.radBinary.AccessibleName = CType(resources.GetObject("radBinary.AccessibleName"), String)
        Me.radBinary.Anchor = CType(resources.GetObject("radBinary.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radBinary.Appearance = CType(resources.GetObject("radBinary.Appearance"), System.Windows.Forms.Appearance)
        Me.radBinary.BackgroundImage = CType(resources.GetObject("radBinary.BackgroundImage"), System.Drawing.Image)
        Me.radBinary.CheckAlign = CType(resources.GetObject("radBinary.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radBinary.Checked = True
        Me.radBinary.Dock = CType(resources.GetObject("radBinary.Dock"), System.Windows.Forms.DockStyle)
        Me.radBinary.Enabled = CType(resources.GetObject("radBinary.Enabled"), Boolean)
        Me.radBinary.FlatStyle = CType(resources.GetObject("radBinary.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radBinary.Font = CType(resources.GetObject("radBinary.Font"), System.Drawing.Font)
        Me.radBinary.Image = CType(resources.GetObject("radBinary.Image"), System.Drawing.Image)
        Me.radBinary.ImageAlign = CType(resources.GetObject("radBinary.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radBinary.ImageIndex = CType(resources.GetObject("radBinary.ImageIndex"), Integer)
        Me.radBinary.ImeMode = CType(resources.GetObject("radBinary.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radBinary.Location = CType(resources.GetObject("radBinary.Location"), System.Drawing.Point)
        Me.radBinary.Name = "radBinary"
        Me.radBinary.RightToLeft = CType(resources.GetObject("radBinary.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radBinary.Size = CType(resources.GetObject("radBinary.Size"), System.Drawing.Size)
        Me.radBinary.TabIndex = CType(resources.GetObject("radBinary.TabIndex"), Integer)
        Me.radBinary.TabStop = True
        Me.radBinary.Text = resources.GetString("radBinary.Text")
        Me.radBinary.TextAlign = CType(resources.GetObject("radBinary.TextAlign"), System.Drawing.ContentAlignment)
        Me.radBinary.Visible = CType(resources.GetObject("radBinary.Visible"), Boolean)
        '
        'Label6
        '
        Me.Label6.AccessibleDescription = CType(resources.GetObject("Label6.AccessibleDescription"), String)
        Me.Label6.AccessibleName = CType(resources.GetObject("Label6.AccessibleName"), String)
        Me.Label6.Anchor = CType(resources.GetObject("Label6.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label6.AutoSize = CType(resources.GetObject("Label6.AutoSize"), Boolean)
        Me.Label6.Dock = CType(resources.GetObject("Label6.Dock"), System.Windows.Forms.DockStyle)
        Me.Label6.Enabled = CType(resources.GetObject("Label6.Enabled"), Boolean)
        Me.Label6.Font = CType(resources.GetObject("Label6.Font"), System.Drawing.Font)
        Me.Label6.Image = CType(resources.GetObject("Label6.Image"), System.Drawing.Image)
        Me.Label6.ImageAlign = CType(resources.GetObject("Label6.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label6.ImageIndex = CType(resources.GetObject("Label6.ImageIndex"), Integer)
        Me.Label6.ImeMode = CType(resources.GetObject("Label6.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label6.Location = CType(resources.GetObject("Label6.Location"), System.Drawing.Point)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = CType(resources.GetObject("Label6.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label6.Size = CType(resources.GetObject("Label6.Size"), System.Drawing.Size)
        Me.Label6.TabIndex = CType(resources.GetObject("Label6.TabIndex"), Integer)
        Me.Label6.Text = resources.GetString("Label6.Text")
        Me.Label6.TextAlign = CType(resources.GetObject("Label6.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label6.Visible = CType(resources.GetObject("Label6.Visible"), Boolean)
        '
        'butOK
        '
        Me.butOK.AccessibleDescription = CType(resources.GetObject("butOK.AccessibleDescription"), String)
        Me.butOK.AccessibleName = CType(resources.GetObject("butOK.AccessibleName"), String)
        Me.butOK.Anchor = CType(resources.GetObject("butOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butOK.BackgroundImage = CType(resources.GetObject("butOK.BackgroundImage"), System.Drawing.Image)
        Me.butOK.Dock = CType(resources.GetObject("butOK.Dock"), System.Windows.Forms.DockStyle)
        Me.butOK.Enabled = CType(resources.GetObject("butOK.Enabled"), Boolean)
        Me.butOK.FlatStyle = CType(resources.GetObject("butOK.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butOK.Font = CType(resources.GetObject("butOK.Font"), System.Drawing.Font)
        Me.butOK.Image = CType(resources.GetObject("butOK.Image"), System.Drawing.Image)
        Me.butOK.ImageAlign = CType(resources.GetObject("butOK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butOK.ImageIndex = CType(resources.GetObject("butOK.ImageIndex"), Integer)
        Me.butOK.ImeMode = CType(resources.GetObject("butOK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butOK.Location = CType(resources.GetObject("butOK.Location"), System.Drawing.Point)
        Me.butOK.Name = "butOK"
        Me.butOK.RightToLeft = CType(resources.GetObject("butOK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butOK.Size = CType(resources.GetObject("butOK.Size"), System.Drawing.Size)
        Me.butOK.TabIndex = CType(resources.GetObject("butOK.TabIndex"), Integer)
        Me.butOK.Text = resources.GetString("butOK.Text")
        Me.butOK.TextAlign = CType(resources.GetObject("butOK.TextAlign"), System.Drawing.ContentAlignment)
        Me.butOK.Visible = CType(resources.GetObject("butOK.Visible"), Boolean)
        '
        'butCancel
        '
        Me.butCancel.AccessibleDescription = CType(resources.GetObject("butCancel.AccessibleDescription"), String)
        Me.butCancel.AccessibleName = CType(resources.GetObject("butCancel.AccessibleName"), String)
        Me.butCancel.Anchor = CType(resources.GetObject("butCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butCancel.BackgroundImage = CType(resources.GetObject("butCancel.BackgroundImage"), System.Drawing.Image)
        Me.butCancel.Dock = CType(resources.GetObject("butCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.butCancel.Enabled = CType(resources.GetObject("butCancel.Enabled"), Boolean)
        Me.butCancel.FlatStyle = CType(resources.GetObject("butCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butCancel.Font = CType(resources.GetObject("butCancel.Font"), System.Drawing.Font)
        Me.butCancel.Image = CType(resources.GetObject("butCancel.Image"), System.Drawing.Image)
        Me.butCancel.ImageAlign = CType(resources.GetObject("butCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butCancel.ImageIndex = CType(resources.GetObject("butCancel.ImageIndex"), Integer)
        Me.butCancel.ImeMode = CType(resources.GetObject("butCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butCancel.Location = CType(resources.GetObject("butCancel.Location"), System.Drawing.Point)
        Me.butCancel.Name = "butCancel"
        Me.butCancel.RightToLeft = CType(resources.GetObject("butCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butCancel.Size = CType(resources.GetObject("butCancel.Size"), System.Drawing.Size)
        Me.butCancel.TabIndex = CType(resources.GetObject("butCancel.TabIndex"), Integer)
        Me.butCancel.Text = resources.GetString("butCancel.Text")
        Me.butCancel.TextAlign = CType(resources.GetObject("butCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.butCancel.Visible = CType(resources.GetObject("butCancel.Visible"), Boolean)
        '
        'GroupBox3
        '
        Me.GroupBox3.AccessibleDescription = CType(resources.GetObject("GroupBox3.AccessibleDescription"), String)
        Me.GroupBox3.AccessibleName = CType(resources.GetObject("GroupBox3.AccessibleName"), String)
        Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.radUpload, Me.radOpenExecute, Me.Label10, Me.Label9, Me.txtMaxFileSize, Me.Label8, Me.chkConfirmDisconnect})
        Me.GroupBox3.Dock = CType(resources.GetObject("GroupBox3.Dock"), System.Windows.Forms.DockStyle)
        Me.GroupBox3.Enabled = CType(resources.GetObject("GroupBox3.Enabled"), Boolean)
        Me.GroupBox3.Font = CType(resources.GetObject("GroupBox3.Font"), System.Drawing.Font)
        Me.GroupBox3.ImeMode = CType(resources.GetObject("GroupBox3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GroupBox3.Location = CType(resources.GetObject("GroupBox3.Location"), System.Drawing.Point)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.RightToLeft = CType(resources.GetObject("GroupBox3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.GroupBox3.Size = CType(resources.GetObject("GroupBox3.Size"), System.Drawing.Size)
        Me.GroupBox3.TabIndex = CType(resources.GetObject("GroupBox3.TabIndex"), Integer)
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = resources.GetString("GroupBox3.Text")
        Me.GroupBox3.Visible = CType(resources.GetObject("GroupBox3.Visible"), Boolean)
        '
        'radUpload
        '
        Me.radUpload.AccessibleDescription = CType(resources.GetObject("radUpload.AccessibleDescription"), String)
        Me.radUpload.AccessibleName = CType(resources.GetObject("radUpload.AccessibleName"), String)
        Me.radUpload.Anchor = CType(resources.GetObject("radUpload.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radUpload.Appearance = CType(resources.GetObject("radUpload.Appearance"), System.Windows.Forms.Appearance)
        Me.radUpload.BackgroundImage = CType(resources.GetObject("radUpload.BackgroundImage"), System.Drawing.Image)
        Me.radUpload.CheckAlign = CType(resources.GetObject("radUpload.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radUpload.Dock = CType(resources.GetObject("radUpload.Dock"), System.Windows.Forms.DockStyle)
        Me.radUpload.Enabled = CType(resources.GetObject("radUpload.Enabled"), Boolean)
        Me.radUpload.FlatStyle = CType(resources.GetObject("radUpload.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radUpload.Font = CType(resources.GetObject("radUpload.Font"), System.Drawing.Font)
        Me.radUpload.Image = CType(resources.GetObject("radUpload.Image"), System.Drawing.Image)
        Me.radUpload.ImageAlign = CType(resources.GetObject("radUpload.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radUpload.ImageIndex = CType(resources.GetObject("radUpload.ImageIndex"), Integer)
        Me.radUpload.ImeMode = CType(resources.GetObject("radUpload.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radUpload.Location = CType(resources.GetObject("radUpload.Location"), System.Drawing.Point)
        Me.radUpload.Name = "radUpload"
        Me.radUpload.RightToLeft = CType(resources.GetObject("radUpload.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radUpload.Size = CType(resources.GetObject("radUpload.Size"), System.Drawing.Size)
        Me.radUpload.TabIndex = CType(resources.GetObject("radUpload.TabIndex"), Integer)
        Me.radUpload.Text = resources.GetString("radUpload.Text")
        Me.radUpload.TextAlign = CType(resources.GetObject("radUpload.TextAlign"), System.Drawing.ContentAlignment)
        Me.radUpload.Visible = CType(resources.GetObject("radUpload.Visible"), Boolean)
        '
        'radOpenExecute
        '
        Me.radOpenExecute.AccessibleDescription = CType(resources.GetObject("radOpenExecute.AccessibleDescription"), String)
        Me.radOpenExecute.AccessibleName = CType(resources.GetObject("radOpenExecute.AccessibleName"), String)
        Me.radOpenExecute.Anchor = CType(resources.GetObject("radOpenExecute.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radOpenExecute.Appearance = CType(resources.GetObject("radOpenExecute.Appearance"), System.Windows.Forms.Appearance)
        Me.radOpenExecute.BackgroundImage = CType(resources.GetObject("radOpenExecute.BackgroundImage"), System.Drawing.Image)
        Me.radOpenExecute.CheckAlign = CType(resources.GetObject("radOpenExecute.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radOpenExecute.Dock = CType(resources.GetObject("radOpenExecute.Dock"), System.Windows.Forms.DockStyle)
        Me.radOpenExecute.Enabled = CType(resources.GetObject("radOpenExecute.Enabled"), Boolean)
        Me.radOpenExecute.FlatStyle = CType(resources.GetObject("radOpenExecute.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radOpenExecute.Font = CType(resources.GetObject("radOpenExecute.Font"), System.Drawing.Font)
        Me.radOpenExecute.Image = CType(resources.GetObject("radOpenExecute.Image"), System.Drawing.Image)
        Me.radOpenExecute.ImageAlign = CType(resources.GetObject("radOpenExecute.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radOpenExecute.ImageIndex = CType(resources.GetObject("radOpenExecute.ImageIndex"), Integer)
        Me.radOpenExecute.ImeMode = CType(resources.GetObject("radOpenExecute.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radOpenExecute.Location = CType(resources.GetObject("radOpenExecute.Location"), System.Drawing.Point)
        Me.radOpenExecute.Name = "radOpenExecute"
        Me.radOpenExecute.RightToLeft = CType(resources.GetObject("radOpenExecute.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radOpenExecute.Size = CType(resources.GetObject("radOpenExecute.Size"), System.Drawing.Size)
        Me.radOpenExecute.TabIndex = CType(resources.GetObject("radOpenExecute.TabIndex"), Integer)
        Me.radOpenExecute.Text = resources.GetString("radOpenExecute.Text")
        Me.radOpenExecute.TextAlign = CType(resources.GetObject("radOpenExecute.TextAlign"), System.Drawing.ContentAlignment)
        Me.radOpenExecute.Visible = CType(resources.GetObject("radOpenExecute.Visible"), Boolean)
        '
        'Label10
        '
        Me.Label10.AccessibleDescription = CType(resources.GetObject("Label10.AccessibleDescription"), String)
        Me.Label10.AccessibleName = CType(resources.GetObject("Label10.AccessibleName"), String)
        Me.Label10.Anchor = CType(resources.GetObject("Label10.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label10.AutoSize = CType(resources.GetObject("Label10.AutoSize"), Boolean)
        Me.Label10.Dock = CType(resources.GetObject("Label10.Dock"), System.Windows.Forms.DockStyle)
        Me.Label10.Enabled = CType(resources.GetObject("Label10.Enabled"), Boolean)
        Me.Label10.Font = CType(resources.GetObject("Label10.Font"), System.Drawing.Font)
        Me.Label10.Image = CType(resources.GetObject("Label10.Image"), System.Drawing.Image)
        Me.Label10.ImageAlign = CType(resources.GetObject("Label10.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label10.ImageIndex = CType(resources.GetObject("Label10.ImageIndex"), Integer)
        Me.Label10.ImeMode = CType(resources.GetObject("Label10.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label10.Location = CType(resources.GetObject("Label10.Location"), System.Drawing.Point)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = CType(resources.GetObject("Label10.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label10.Size = CType(resources.GetObject("Label10.Size"), System.Drawing.Size)
        Me.Label10.TabIndex = CType(resources.GetObject("Label10.TabIndex"), Integer)
        Me.Label10.Text = resources.GetString("Label10.Text")
        Me.Label10.TextAlign = CType(resources.GetObject("Label10.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label10.Visible = CType(resources.GetObject("Label10.Visible"), Boolean)
        '
        'Label9
        '
        Me.Label9.AccessibleDescription = CType(resources.GetObject("Label9.AccessibleDescription"), String)
        Me.Label9.AccessibleName = CType(resources.GetObject("Label9.AccessibleName"), String)
        Me.Label9.Anchor = CType(resources.GetObject("Label9.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = CType(resources.GetObject("Label9.AutoSize"), Boolean)
        Me.Label9.Dock = CType(resources.GetObject("Label9.Dock"), System.Windows.Forms.DockStyle)
        Me.Label9.Enabled = CType(resources.GetObject("Label9.Enabled"), Boolean)
        Me.Label9.Font = CType(resources.GetObject("Label9.Font"), System.Drawing.Font)
        Me.Label9.Image = CType(resources.GetObject("Label9.Image"), System.Drawing.Image)
        Me.Label9.ImageAlign = CType(resources.GetObject("Label9.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label9.ImageIndex = CType(resources.GetObject("Label9.ImageIndex"), Integer)
        Me.Label9.ImeMode = CType(resources.GetObject("Label9.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label9.Location = CType(resources.GetObject("Label9.Location"), System.Drawing.Point)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = CType(resources.GetObject("Label9.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label9.Size = CType(resources.GetObject("Label9.Size"), System.Drawing.Size)
        Me.Label9.TabIndex = CType(resources.GetObject("Label9.TabIndex"), Integer)
        Me.Label9.Text = resources.GetString("Label9.Text")
        Me.Label9.TextAlign = CType(resources.GetObject("Label9.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label9.Visible = CType(resources.GetObject("Label9.Visible"), Boolean)
        '
        'txtMaxFileSize
        '
        Me.txtMaxFileSize.AcceptsReturn = True
        Me.txtMaxFileSize.AccessibleDescription = CType(resources.GetObject("txtMaxFileSize.AccessibleDescription"), String)
        Me.txtMaxFileSize.AccessibleName = CType(resources.GetObject("txtMaxFileSize.AccessibleName"), String)
        Me.txtMaxFileSize.Anchor = CType(resources.GetObject("txtMaxFileSize.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtMaxFileSize.AutoSize = CType(resources.GetObject("txtMaxFileSize.AutoSize"), Boolean)
        Me.txtMaxFileSize.BackgroundImage = CType(resources.GetObject("txtMaxFileSize.BackgroundImage"), System.Drawing.Image)
        Me.txtMaxFileSize.Dock = CType(resources.GetObject("txtMaxFileSize.Dock"), System.Windows.Forms.DockStyle)
        Me.txtMaxFileSize.Enabled = CType(resources.GetObject("txtMaxFileSize.Enabled"), Boolean)
        Me.txtMaxFileSize.Font = CType(resources.GetObject("txtMaxFileSize.Font"), System.Drawing.Font)
        Me.txtMaxFileSize.ImeMode = CType(resources.GetObject("txtMaxFileSize.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtMaxFileSize.Location = CType(resources.GetObject("txtMaxFileSize.Location"), System.Drawing.Point)
        Me.txtMaxFileSize.MaxLength = CType(resources.GetObject("txtMaxFileSize.MaxLength"), Integer)
        Me.txtMaxFileSize.Multiline = CType(resources.GetObject("txtMaxFileSize.Multiline"), Boolean)
        Me.txtMaxFileSize.Name = "txtMaxFileSize"
        Me.txtMaxFileSize.PasswordChar = CType(resources.GetObject("txtMaxFileSize.PasswordChar"), Char)
        Me.txtMaxFileSize.RightToLeft = CType(resources.GetObject("txtMaxFileSize.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtMaxFileSize.ScrollBars = CType(resources.GetObject("txtMaxFileSize.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtMaxFileSize.Size = CType(resources.GetObject("txtMaxFileSize.Size"), System.Drawing.Size)
        Me.txtMaxFileSize.TabIndex = CType(resources.GetObject("txtMaxFileSize.TabIndex"), Integer)
        Me.txtMaxFileSize.Text = resources.GetString("txtMaxFileSize.Text")
        Me.txtMaxFileSize.TextAlign = CType(resources.GetObject("txtMaxFileSize.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtMaxFileSize.Visible = CType(resources.GetObject("txtMaxFileSize.Visible"), Boolean)
        Me.txtMaxFileSize.WordWrap = CType(resources.GetObject("txtMaxFileSize.WordWrap"), Boolean)
        '
        'Label8
        '
        Me.Label8.AccessibleDescription = CType(resources.GetObject("Label8.AccessibleDescription"), String)
        Me.Label8.AccessibleName = CType(resources.GetObject("Label8.AccessibleName"), String)
        Me.Label8.Anchor = CType(resources.GetObject("Label8.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label8.AutoSize = CType(resources.GetObject("Label8.AutoSize"), Boolean)
        Me.Label8.Dock = CType(resources.GetObject("Label8.Dock"), System.Windows.Forms.DockStyle)
        Me.Label8.Enabled = CType(resources.GetObject("Label8.Enabled"), Boolean)
        Me.Label8.Font = CType(resources.GetObject("Label8.Font"), System.Drawing.Font)
        Me.Label8.Image = CType(resources.GetObject("Label8.Image"), System.Drawing.Image)
        Me.Label8.ImageAlign = CType(resources.GetObject("Label8.ImageAlign"), System.Drawing.ContentAlignment)
        Me.Label8.ImageIndex = CType(resources.GetObject("Label8.ImageIndex"), Integer)
        Me.Label8.ImeMode = CType(resources.GetObject("Label8.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Label8.Location = CType(resources.GetObject("Label8.Location"), System.Drawing.Point)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = CType(resources.GetObject("Label8.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Label8.Size = CType(resources.GetObject("Label8.Size"), System.Drawing.Size)
        Me.Label8.TabIndex = CType(resources.GetObject("Label8.TabIndex"), Integer)
        Me.Label8.Text = resources.GetString("Label8.Text")
        Me.Label8.TextAlign = CType(resources.GetObject("Label8.TextAlign"), System.Drawing.ContentAlignment)
        Me.Label8.Visible = CType(resources.GetObject("Label8.Visible"), Boolean)
        '
        'chkConfirmDisconnect
        '
        Me.chkConfirmDisconnect.AccessibleDescription = CType(resources.GetObject("chkConfirmDisconnect.AccessibleDescription"), String)
        Me.chkConfirmDisconnect.AccessibleName = CType(resources.GetObject("chkConfirmDisconnect.AccessibleName"), String)
        Me.chkConfirmDisconnect.Anchor = CType(resources.GetObject("chkConfirmDisconnect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkConfirmDisconnect.Appearance = CType(resources.GetObject("chkConfirmDisconnect.Appearance"), System.Windows.Forms.Appearance)
        Me.chkConfirmDisconnect.BackgroundImage = CType(resources.GetObject("chkConfirmDisconnect.BackgroundImage"), System.Drawing.Image)
        Me.chkConfirmDisconnect.CheckAlign = CType(resources.GetObject("chkConfirmDisconnect.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkConfirmDisconnect.Dock = CType(resources.GetObject("chkConfirmDisconnect.Dock"), System.Windows.Forms.DockStyle)
        Me.chkConfirmDisconnect.Enabled = CType(resources.GetObject("chkConfirmDisconnect.Enabled"), Boolean)
        Me.chkConfirmDisconnect.FlatStyle = CType(resources.GetObject("chkConfirmDisconnect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkConfirmDisconnect.Font = CType(resources.GetObject("chkConfirmDisconnect.Font"), System.Drawing.Font)
        Me.chkConfirmDisconnect.Image = CType(resources.GetObject("chkConfirmDisconnect.Image"), System.Drawing.Image)
        Me.chkConfirmDisconnect.ImageAlign = CType(resources.GetObject("chkConfirmDisconnect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkConfirmDisconnect.ImageIndex = CType(resources.GetObject("chkConfirmDisconnect.ImageIndex"), Integer)
        Me.chkConfirmDisconnect.ImeMode = CType(resources.GetObject("chkConfirmDisconnect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkConfirmDisconnect.Location = CType(resources.GetObject("chkConfirmDisconnect.Location"), System.Drawing.Point)
        Me.chkConfirmDisconnect.Name = "chkConfirmDisconnect"
        Me.chkConfirmDisconnect.RightToLeft = CType(resources.GetObject("chkConfirmDisconnect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkConfirmDisconnect.Size = CType(resources.GetObject("chkConfirmDisconnect.Size"), System.Drawing.Size)
        Me.chkConfirmDisconnect.TabIndex = CType(resources.GetObject("chkConfirmDisconnect.TabIndex"), Integer)
        Me.chkConfirmDisconnect.Text = resources.GetString("chkConfirmDisconnect.Text")
        Me.chkConfirmDisconnect.TextAlign = CType(resources.GetObject("chkConfirmDisconnect.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkConfirmDisconnect.Visible = CType(resources.GetObject("chkConfirmDisconnect.Visible"), Boolean)
        '
        'ButHelp
        '
        Me.ButHelp.AccessibleDescription = CType(resources.GetObject("ButHelp.AccessibleDescription"), String)
        Me.ButHelp.AccessibleName = CType(resources.GetObject("ButHelp.AccessibleName"), String)
        Me.ButHelp.Anchor = CType(resources.GetObject("ButHelp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButHelp.BackgroundImage = CType(resources.GetObject("ButHelp.BackgroundImage"), System.Drawing.Image)
        Me.ButHelp.Dock = CType(resources.GetObject("ButHelp.Dock"), System.Windows.Forms.DockStyle)
        Me.ButHelp.Enabled = CType(resources.GetObject("ButHelp.Enabled"), Boolean)
        Me.ButHelp.FlatStyle = CType(resources.GetObject("ButHelp.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButHelp.Font = CType(resources.GetObject("ButHelp.Font"), System.Drawing.Font)
        Me.ButHelp.Image = CType(resources.GetObject("ButHelp.Image"), System.Drawing.Image)
        Me.ButHelp.ImageAlign = CType(resources.GetObject("ButHelp.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButHelp.ImageIndex = CType(resources.GetObject("ButHelp.ImageIndex"), Integer)
        Me.ButHelp.ImeMode = CType(resources.GetObject("ButHelp.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButHelp.Location = CType(resources.GetObject("ButHelp.Location"), System.Drawing.Point)
        Me.ButHelp.Name = "ButHelp"
        Me.ButHelp.RightToLeft = CType(resources.GetObject("ButHelp.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButHelp.Size = CType(resources.GetObject("ButHelp.Size"), System.Drawing.Size)
        Me.ButHelp.TabIndex = CType(resources.GetObject("ButHelp.TabIndex"), Integer)
        Me.ButHelp.Text = resources.GetString("ButHelp.Text")
        Me.ButHelp.TextAlign = CType(resources.GetObject("ButHelp.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButHelp.Visible = CType(resources.GetObject("ButHelp.Visible"), Boolean)
        '
        'FormConfig
        '
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButHelp, Me.GroupBox3, Me.butCancel, Me.butOK, Me.GroupBox2, Me.GroupBox1})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormConfig"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.GroupBox1.ResumeLayout(False)
        Me.panFirewall.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
