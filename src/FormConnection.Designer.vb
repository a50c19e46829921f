Partial Class FormConnection
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtKeepAlive As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkDisableFirewall As System.Windows.Forms.CheckBox
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtPort As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtLocalDir As System.Windows.Forms.TextBox
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents txtRemoteDir As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtEntryName As System.Windows.Forms.TextBox
    Friend WithEvents chkPassiveMode As System.Windows.Forms.CheckBox
    Friend WithEvents cboStartPage As System.Windows.Forms.ComboBox
    Friend WithEvents cboProfile As System.Windows.Forms.ComboBox
    Friend WithEvents txtHost As System.Windows.Forms.TextBox
    Friend WithEvents ButBrowse As System.Windows.Forms.Button
    Friend WithEvents butConnect As System.Windows.Forms.Button
    Friend WithEvents chkKeepAlive As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormConnection))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.chkDisableFirewall = New System.Windows.Forms.CheckBox()
        Me.txtPort = New System.Windows.Forms.TextBox()
        Me.txtUsername = New System.Windows.Forms.TextBox()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtLocalDir = New System.Windows.Forms.TextBox()
        Me.txtRemoteDir = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.butCancel = New System.Windows.Forms.Button()
        Me.butOK = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtEntryName = New System.Windows.Forms.TextBox()
        Me.chkPassiveMode = New System.Windows.Forms.CheckBox()
        Me.cboStartPage = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cboProfile = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtHost = New System.Windows.Forms.TextBox()
        Me.ButHelp = New System.Windows.Forms.Button()
        Me.ButBrowse = New System.Windows.Forms.Button()
        Me.butConnect = New System.Windows.Forms.Button()
        Me.chkKeepAlive = New System.Windows.Forms.CheckBox()
        Me.txtKeepAlive = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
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
        'chkDisableFirewall
        '
        Me.chkDisableFirewall.AccessibleDescription = CType(resources.GetObject("chkDisableFirewall.AccessibleDescription"), String)
        Me.chkDisableFirewall.AccessibleName = CType(resources.GetObject("chkDisableFirewall.AccessibleName"), String)
        Me.chkDisableFirewall.Anchor = CType(resources.GetObject("chkDisableFirewall.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkDisableFirewall.Appearance = CType(resources.GetObject("chkDisableFirewall.Appearance"), System.Windows.Forms.Appearance)
        Me.chkDisableFirewall.BackgroundImage = CType(resources.GetObject("chkDisableFirewall.BackgroundImage"), System.Drawing.Image)
        Me.chkDisableFirewall.CheckAlign = CType(resources.GetObject("chkDisableFirewall.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkDisableFirewall.Dock = CType(resources.GetObject("chkDisableFirewall.Dock"), System.Windows.Forms.DockStyle)
        Me.chkDisableFirewall.Enabled = CType(resources.GetObject("chkDisableFirewall.Enabled"), Boolean)
        Me.chkDisableFirewall.FlatStyle = CType(resources.GetObject("chkDisableFirewall.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkDisableFirewall.Font = CType(resources.GetObject("chkDisableFirewall.Font"), System.Drawing.Font)
        Me.chkDisableFirewall.Image = CType(resources.GetObject("chkDisableFirewall.Image"), System.Drawing.Image)
        Me.chkDisableFirewall.ImageAlign = CType(resources.GetObject("chkDisableFirewall.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkDisableFirewall.ImageIndex = CType(resources.GetObject("chkDisableFirewall.ImageIndex"), Integer)
        Me.chkDisableFirewall.ImeMode = CType(resources.GetObject("chkDisableFirewall.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkDisableFirewall.Location = CType(resources.GetObject("chkDisableFirewall.Location"), System.Drawing.Point)
        Me.chkDisableFirewall.Name = "chkDisableFirewall"
        Me.chkDisableFirewall.RightToLeft = CType(resources.GetObject("chkDisableFirewall.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkDisableFirewall.Size = CType(resources.GetObject("chkDisableFirewall.Size"), System.Drawing.Size)
        Me.chkDisableFirewall.TabIndex = CType(resources.GetObject("chkDisableFirewall.TabIndex"), Integer)
        Me.chkDisableFirewall.Text = resources.GetString("chkDisableFirewall.Text")
        Me.chkDisableFirewall.TextAlign = CType(resources.GetObject("chkDisableFirewall.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkDisableFirewall.Visible = CType(resources.GetObject("chkDisableFirewall.Visible"), Boolean)
        '
        'txtPort
        '
        Me.txtPort.AccessibleDescription = CType(resources.GetObject("txtPort.AccessibleDescription"), String)
        Me.txtPort.AccessibleName = CType(resources.GetObject("txtPort.AccessibleName"), String)
        Me.txtPort.Anchor = CType(resources.GetObject("txtPort.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtPort.AutoSize = CType(resources.GetObject("txtPort.AutoSize"), Boolean)
        Me.txtPort.BackgroundImage = CType(resources.GetObject("txtPort.BackgroundImage"), System.Drawing.Image)
        Me.txtPort.Dock = CType(resources.GetObject("txtPort.Dock"), System.Windows.Forms.DockStyle)
        Me.txtPort.Enabled = CType(resources.GetObject("txtPort.Enabled"), Boolean)
        Me.txtPort.Font = CType(resources.GetObject("txtPort.Font"), System.Drawing.Font)
        Me.txtPort.ImeMode = CType(resources.GetObject("txtPort.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtPort.Location = CType(resources.GetObject("txtPort.Location"), System.Drawing.Point)
        Me.txtPort.MaxLength = CType(resources.GetObject("txtPort.MaxLength"), Integer)
        Me.txtPort.Multiline = CType(resources.GetObject("txtPort.Multiline"), Boolean)
        Me.txtPort.Name = "txtPort"
        Me.txtPort.PasswordChar = CType(resources.GetObject("txtPort.PasswordChar"), Char)
        Me.txtPort.RightToLeft = CType(resources.GetObject("txtPort.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtPort.ScrollBars = CType(resources.GetObject("txtPort.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtPort.Size = CType(resources.GetObject("txtPort.Size"), System.Drawing.Size)
        Me.txtPort.TabIndex = CType(resources.GetObject("txtPort.TabIndex"), Integer)
        Me.txtPort.Text = resources.GetString("txtPort.Text")
        Me.txtPort.TextAlign = CType(resources.GetObject("txtPort.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtPort.Visible = CType(resources.GetObject("txtPort.Visible"), Boolean)
        Me.txtPort.WordWrap = CType(resources.GetObject("txtPort.WordWrap"), Boolean)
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
        'txtLocalDir
        '
        Me.txtLocalDir.AccessibleDescription = CType(resources.GetObject("txtLocalDir.AccessibleDescription"), String)
        Me.txtLocalDir.AccessibleName = CType(resources.GetObject("txtLocalDir.AccessibleName"), String)
        Me.txtLocalDir.Anchor = CType(resources.GetObject("txtLocalDir.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtLocalDir.AutoSize = CType(resources.GetObject("txtLocalDir.AutoSize"), Boolean)
        Me.txtLocalDir.BackgroundImage = CType(resources.GetObject("txtLocalDir.BackgroundImage"), System.Drawing.Image)
        Me.txtLocalDir.Dock = CType(resources.GetObject("txtLocalDir.Dock"), System.Windows.Forms.DockStyle)
        Me.txtLocalDir.Enabled = CType(resources.GetObject("txtLocalDir.Enabled"), Boolean)
        Me.txtLocalDir.Font = CType(resources.GetObject("txtLocalDir.Font"), System.Drawing.Font)
        Me.txtLocalDir.ImeMode = CType(resources.GetObject("txtLocalDir.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtLocalDir.Location = CType(resources.GetObject("txtLocalDir.Location"), System.Drawing.Point)
        Me.txtLocalDir.MaxLength = CType(resources.GetObject("txtLocalDir.MaxLength"), Integer)
        Me.txtLocalDir.Multiline = CType(resources.GetObject("txtLocalDir.Multiline"), Boolean)
        Me.txtLocalDir.Name = "txtLocalDir"
        Me.txtLocalDir.PasswordChar = CType(resources.GetObject("txtLocalDir.PasswordChar"), Char)
        Me.txtLocalDir.RightToLeft = CType(resources.GetObject("txtLocalDir.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtLocalDir.ScrollBars = CType(resources.GetObject("txtLocalDir.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtLocalDir.Size = CType(resources.GetObject("txtLocalDir.Size"), System.Drawing.Size)
        Me.txtLocalDir.TabIndex = CType(resources.GetObject("txtLocalDir.TabIndex"), Integer)
        Me.txtLocalDir.Text = resources.GetString("txtLocalDir.Text")
        Me.txtLocalDir.TextAlign = CType(resources.GetObject("txtLocalDir.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtLocalDir.Visible = CType(resources.GetObject("txtLocalDir.Visible"), Boolean)
        Me.txtLocalDir.WordWrap = CType(resources.GetObject("txtLocalDir.WordWrap"), Boolean)
        '
        'txtRemoteDir
        '
        Me.txtRemoteDir.AccessibleDescription = CType(resources.GetObject("txtRemoteDir.AccessibleDescription"), String)
        Me.txtRemoteDir.AccessibleName = CType(resources.GetObject("txtRemoteDir.AccessibleName"), String)
        Me.txtRemoteDir.Anchor = CType(resources.GetObject("txtRemoteDir.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtRemoteDir.AutoSize = CType(resources.GetObject("txtRemoteDir.AutoSize"), Boolean)
        Me.txtRemoteDir.BackgroundImage = CType(resources.GetObject("txtRemoteDir.BackgroundImage"), System.Drawing.Image)
        Me.txtRemoteDir.Dock = CType(resources.GetObject("txtRemoteDir.Dock"), System.Windows.Forms.DockStyle)
        Me.txtRemoteDir.Enabled = CType(resources.GetObject("txtRemoteDir.Enabled"), Boolean)
        Me.txtRemoteDir.Font = CType(resources.GetObject("txtRemoteDir.Font"), System.Drawing.Font)
        Me.txtRemoteDir.ImeMode = CType(resources.GetObject("txtRemoteDir.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtRemoteDir.Location = CType(resources.GetObject("txtRemoteDir.Location"), System.Drawing.Point)
        Me.txtRemoteDir.MaxLength = CType(resources.GetObject("txtRemoteDir.MaxLength"), Integer)
        Me.txtRemoteDir.Multiline = CType(resources.GetObject("txtRemoteDir.Multiline"), Boolean)
        Me.txtRemoteDir.Name = "txtRemoteDir"
        Me.txtRemoteDir.PasswordChar = CType(resources.GetObject("txtRemoteDir.PasswordChar"), Char)
        Me.txtRemoteDir.RightToLeft = CType(resources.GetObject("txtRemoteDir.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtRemoteDir.ScrollBars = CType(resources.GetObject("txtRemoteDir.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtRemoteDir.Size = CType(resources.GetObject("txtRemoteDir.Size"), System.Drawing.Size)
        Me.txtRemoteDir.TabIndex = CType(resources.GetObject("txtRemoteDir.TabIndex"), Integer)
        Me.txtRemoteDir.Text = resources.GetString("txtRemoteDir.Text")
        Me.txtRemoteDir.TextAlign = CType(resources.GetObject("txtRemoteDir.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtRemoteDir.Visible = CType(resources.GetObject("txtRemoteDir.Visible"), Boolean)
        Me.txtRemoteDir.WordWrap = CType(resources.GetObject("txtRemoteDir.WordWrap"), Boolean)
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
        'butCancel
        '
        Me.butCancel.AccessibleDescription = CType(resources.GetObject("butCancel.AccessibleDescription"), String)
        Me.butCancel.AccessibleName = CType(resources.GetObject("butCancel.AccessibleName"), String)
        Me.butCancel.Anchor = CType(resources.GetObject("butCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butCancel.BackgroundImage = CType(resources.GetObject("butCancel.BackgroundImage"), System.Drawing.Image)
        Me.butCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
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
        'txtEntryName
        '
        Me.txtEntryName.AccessibleDescription = CType(resources.GetObject("txtEntryName.AccessibleDescription"), String)
        Me.txtEntryName.AccessibleName = CType(resources.GetObject("txtEntryName.AccessibleName"), String)
        Me.txtEntryName.Anchor = CType(resources.GetObject("txtEntryName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtEntryName.AutoSize = CType(resources.GetObject("txtEntryName.AutoSize"), Boolean)
        Me.txtEntryName.BackgroundImage = CType(resources.GetObject("txtEntryName.BackgroundImage"), System.Drawing.Image)
        Me.txtEntryName.Dock = CType(resources.GetObject("txtEntryName.Dock"), System.Windows.Forms.DockStyle)
        Me.txtEntryName.Enabled = CType(resources.GetObject("txtEntryName.Enabled"), Boolean)
        Me.txtEntryName.Font = CType(resources.GetObject("txtEntryName.Font"), System.Drawing.Font)
        Me.txtEntryName.ImeMode = CType(resources.GetObject("txtEntryName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtEntryName.Location = CType(resources.GetObject("txtEntryName.Location"), System.Drawing.Point)
        Me.txtEntryName.MaxLength = CType(resources.GetObject("txtEntryName.MaxLength"), Integer)
        Me.txtEntryName.Multiline = CType(resources.GetObject("txtEntryName.Multiline"), Boolean)
        Me.txtEntryName.Name = "txtEntryName"
        Me.txtEntryName.PasswordChar = CType(resources.GetObject("txtEntryName.PasswordChar"), Char)
        Me.txtEntryName.RightToLeft = CType(resources.GetObject("txtEntryName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtEntryName.ScrollBars = CType(resources.GetObject("txtEntryName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtEntryName.Size = CType(resources.GetObject("txtEntryName.Size"), System.Drawing.Size)
        Me.txtEntryName.TabIndex = CType(resources.GetObject("txtEntryName.TabIndex"), Integer)
        Me.txtEntryName.Text = resources.GetString("txtEntryName.Text")
        Me.txtEntryName.TextAlign = CType(resources.GetObject("txtEntryName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtEntryName.Visible = CType(resources.GetObject("txtEntryName.Visible"), Boolean)
        Me.txtEntryName.WordWrap = CType(resources.GetObject("txtEntryName.WordWrap"), Boolean)
        '
        'chkPassiveMode
        '
        Me.chkPassiveMode.AccessibleDescription = CType(resources.GetObject("chkPassiveMode.AccessibleDescription"), String)
        Me.chkPassiveMode.AccessibleName = CType(resources.GetObject("chkPassiveMode.AccessibleName"), String)
        Me.chkPassiveMode.Anchor = CType(resources.GetObject("chkPassiveMode.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkPassiveMode.Appearance = CType(resources.GetObject("chkPassiveMode.Appearance"), System.Windows.Forms.Appearance)
        Me.chkPassiveMode.BackgroundImage = CType(resources.GetObject("chkPassiveMode.BackgroundImage"), System.Drawing.Image)
        Me.chkPassiveMode.CheckAlign = CType(resources.GetObject("chkPassiveMode.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkPassiveMode.Checked = True
        Me.chkPassiveMode.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkPassiveMode.Dock = CType(resources.GetObject("chkPassiveMode.Dock"), System.Windows.Forms.DockStyle)
        Me.chkPassiveMode.Enabled = CType(resources.GetObject("chkPassiveMode.Enabled"), Boolean)
        Me.chkPassiveMode.FlatStyle = CType(resources.GetObject("chkPassiveMode.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkPassiveMode.Font = CType(resources.GetObject("chkPassiveMode.Font"), System.Drawing.Font)
        Me.chkPassiveMode.Image = CType(resources.GetObject("chkPassiveMode.Image"), System.Drawing.Image)
        Me.chkPassiveMode.ImageAlign = CType(resources.GetObject("chkPassiveMode.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkPassiveMode.ImageIndex = CType(resources.GetObject("chkPassiveMode.ImageIndex"), Integer)
        Me.chkPassiveMode.ImeMode = CType(resources.GetObject("chkPassiveMode.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkPassiveMode.Location = CType(resources.GetObject("chkPassiveMode.Location"), System.Drawing.Point)
        Me.chkPassiveMode.Name = "chkPassiveMode"
        Me.chkPassiveMode.RightToLeft = CType(resources.GetObject("chkPassiveMode.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkPassiveMode.Size = CType(resources.GetObject("chkPassiveMode.Size"), System.Drawing.Size)
        Me.chkPassiveMode.TabIndex = CType(resources.GetObject("chkPassiveMode.TabIndex"), Integer)
        Me.chkPassiveMode.Text = resources.GetString("chkPassiveMode.Text")
        Me.chkPassiveMode.TextAlign = CType(resources.GetObject("chkPassiveMode.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkPassiveMode.Visible = CType(resources.GetObject("chkPassiveMode.Visible"), Boolean)
        '
        'cboStartPage
        '
        Me.cboStartPage.AccessibleDescription = CType(resources.GetObject("cboStartPage.AccessibleDescription"), String)
        Me.cboStartPage.AccessibleName = CType(resources.GetObject("cboStartPage.AccessibleName"), String)
        Me.cboStartPage.Anchor = CType(resources.GetObject("cboStartPage.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboStartPage.BackgroundImage = CType(resources.GetObject("cboStartPage.BackgroundImage"), System.Drawing.Image)
        Me.cboStartPage.Dock = CType(resources.GetObject("cboStartPage.Dock"), System.Windows.Forms.DockStyle)
        Me.cboStartPage.Enabled = CType(resources.GetObject("cboStartPage.Enabled"), Boolean)
        Me.cboStartPage.Font = CType(resources.GetObject("cboStartPage.Font"), System.Drawing.Font)
        Me.cboStartPage.ImeMode = CType(resources.GetObject("cboStartPage.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboStartPage.IntegralHeight = CType(resources.GetObject("cboStartPage.IntegralHeight"), Boolean)
        Me.cboStartPage.ItemHeight = CType(resources.GetObject("cboStartPage.ItemHeight"), Integer)
        Me.cboStartPage.Items.AddRange(New Object() {resources.GetString("cboStartPage.Items.Items"), resources.GetString("cboStartPage.Items.Items1"), resources.GetString("cboStartPage.Items.Items2"), resources.GetString("cboStartPage.Items.Items3")})
        Me.cboStartPage.Location = CType(resources.GetObject("cboStartPage.Location"), System.Drawing.Point)
        Me.cboStartPage.MaxDropDownItems = CType(resources.GetObject("cboStartPage.MaxDropDownItems"), Integer)
        Me.cboStartPage.MaxLength = CType(resources.GetObject("cboStartPage.MaxLength"), Integer)
        Me.cboStartPage.Name = "cboStartPage"
        Me.cboStartPage.RightToLeft = CType(resources.GetObject("cboStartPage.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboStartPage.Size = CType(resources.GetObject("cboStartPage.Size"), System.Drawing.Size)
        Me.cboStartPage.TabIndex = CType(resources.GetObject("cboStartPage.TabIndex"), Integer)
        Me.cboStartPage.Text = resources.GetString("cboStartPage.Text")
        Me.cboStartPage.Visible = CType(resources.GetObject("cboStartPage.Visible"), Boolean)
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
        'cboProfile
        '
        Me.cboProfile.AccessibleDescription = CType(resources.GetObject("cboProfile.AccessibleDescription"), String)
        Me.cboProfile.AccessibleName = CType(resources.GetObject("cboProfile.AccessibleName"), String)
        Me.cboProfile.Anchor = CType(resources.GetObject("cboProfile.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboProfile.BackgroundImage = CType(resources.GetObject("cboProfile.BackgroundImage"), System.Drawing.Image)
        Me.cboProfile.Dock = CType(resources.GetObject("cboProfile.Dock"), System.Windows.Forms.DockStyle)
        Me.cboProfile.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboProfile.Enabled = CType(resources.GetObject("cboProfile.Enabled"), Boolean)
        Me.cboProfile.Font = CType(resources.GetObject("cboProfile.Font"), System.Drawing.Font)
        Me.cboProfile.ImeMode = CType(resources.GetObject("cboProfile.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboProfile.IntegralHeight = CType(resources.GetObject("cboProfile.IntegralHeight"), Boolean)
        Me.cboProfile.ItemHeight = CType(resources.GetObject("cboProfile.ItemHeight"), Integer)
        Me.cboProfile.Location = CType(resources.GetObject("cboProfile.Location"), System.Drawing.Point)
        Me.cboProfile.MaxDropDownItems = CType(resources.GetObject("cboProfile.MaxDropDownItems"), Integer)
        Me.cboProfile.MaxLength = CType(resources.GetObject("cboProfile.MaxLength"), Integer)
        Me.cboProfile.Name = "cboProfile"
        Me.cboProfile.RightToLeft = CType(resources.GetObject("cboProfile.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboProfile.Size = CType(resources.GetObject("cboProfile.Size"), System.Drawing.Size)
        Me.cboProfile.TabIndex = CType(resources.GetObject("cboProfile.TabIndex"), Integer)
        Me.cboProfile.Text = resources.GetString("cboProfile.Text")
        Me.cboProfile.Visible = CType(resources.GetObject("cboProfile.Visible"), Boolean)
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
        'txtHost
        '
        Me.txtHost.AccessibleDescription = CType(resources.GetObject("txtHost.AccessibleDescription"), String)
        Me.txtHost.AccessibleName = CType(resources.GetObject("txtHost.AccessibleName"), String)
        Me.txtHost.Anchor = CType(resources.GetObject("txtHost.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtHost.AutoSize = CType(resources.GetObject("txtHost.AutoSize"), Boolean)
        Me.txtHost.BackgroundImage = CType(resources.GetObject("txtHost.BackgroundImage"), System.Drawing.Image)
        Me.txtHost.Dock = CType(resources.GetObject("txtHost.Dock"), System.Windows.Forms.DockStyle)
        Me.txtHost.Enabled = CType(resources.GetObject("txtHost.Enabled"), Boolean)
        Me.txtHost.Font = CType(resources.GetObject("txtHost.Font"), System.Drawing.Font)
        Me.txtHost.ImeMode = CType(resources.GetObject("txtHost.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtHost.Location = CType(resources.GetObject("txtHost.Location"), System.Drawing.Point)
        Me.txtHost.MaxLength = CType(resources.GetObject("txtHost.MaxLength"), Integer)
        Me.txtHost.Multiline = CType(resources.GetObject("txtHost.Multiline"), Boolean)
        Me.txtHost.Name = "txtHost"
        Me.txtHost.PasswordChar = CType(resources.GetObject("txtHost.PasswordChar"), Char)
        Me.txtHost.RightToLeft = CType(resources.GetObject("txtHost.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtHost.ScrollBars = CType(resources.GetObject("txtHost.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtHost.Size = CType(resources.GetObject("txtHost.Size"), System.Drawing.Size)
        Me.txtHost.TabIndex = CType(resources.GetObject("txtHost.TabIndex"), Integer)
        Me.txtHost.Text = resources.GetString("txtHost.Text")
        Me.txtHost.TextAlign = CType(resources.GetObject("txtHost.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtHost.Visible = CType(resources.GetObject("txtHost.Visible"), Boolean)
        Me.txtHost.WordWrap = CType(resources.GetObject("txtHost.WordWrap"), Boolean)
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
        'ButBrowse
        '
        Me.ButBrowse.AccessibleDescription = CType(resources.GetObject("ButBrowse.AccessibleDescription"), String)
        Me.ButBrowse.AccessibleName = CType(resources.GetObject("ButBrowse.AccessibleName"), String)
        Me.ButBrowse.Anchor = CType(resources.GetObject("ButBrowse.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButBrowse.BackgroundImage = CType(resources.GetObject("ButBrowse.BackgroundImage"), System.Drawing.Image)
        Me.ButBrowse.Dock = CType(resources.GetObject("ButBrowse.Dock"), System.Windows.Forms.DockStyle)
        Me.ButBrowse.Enabled = CType(resources.GetObject("ButBrowse.Enabled"), Boolean)
        Me.ButBrowse.FlatStyle = CType(resources.GetObject("ButBrowse.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButBrowse.Font = CType(resources.GetObject("ButBrowse.Font"), System.Drawing.Font)
        Me.ButBrowse.Image = CType(resources.GetObject("ButBrowse.Image"), System.Drawing.Image)
        Me.ButBrowse.ImageAlign = CType(resources.GetObject("ButBrowse.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButBrowse.ImageIndex = CType(resources.GetObject("ButBrowse.ImageIndex"), Integer)
        Me.ButBrowse.ImeMode = CType(resources.GetObject("ButBrowse.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButBrowse.Location = CType(resources.GetObject("ButBrowse.Location"), System.Drawing.Point)
        Me.ButBrowse.Name = "ButBrowse"
        Me.ButBrowse.RightToLeft = CType(resources.GetObject("ButBrowse.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButBrowse.Size = CType(resources.GetObject("ButBrowse.Size"), System.Drawing.Size)
        Me.ButBrowse.TabIndex = CType(resources.GetObject("ButBrowse.TabIndex"), Integer)
        Me.ButBrowse.Text = resources.GetString("ButBrowse.Text")
        Me.ButBrowse.TextAlign = CType(resources.GetObject("ButBrowse.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButBrowse.Visible = CType(resources.GetObject("ButBrowse.Visible"), Boolean)
        '
        'butConnect
        '
        Me.butConnect.AccessibleDescription = CType(resources.GetObject("butConnect.AccessibleDescription"), String)
        Me.butConnect.AccessibleName = CType(resources.GetObject("butConnect.AccessibleName"), String)
        Me.butConnect.Anchor = CType(resources.GetObject("butConnect.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butConnect.BackgroundImage = CType(resources.GetObject("butConnect.BackgroundImage"), System.Drawing.Image)
        Me.butConnect.Dock = CType(resources.GetObject("butConnect.Dock"), System.Windows.Forms.DockStyle)
        Me.butConnect.Enabled = CType(resources.GetObject("butConnect.Enabled"), Boolean)
        Me.butConnect.FlatStyle = CType(resources.GetObject("butConnect.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butConnect.Font = CType(resources.GetObject("butConnect.Font"), System.Drawing.Font)
        Me.butConnect.Image = CType(resources.GetObject("butConnect.Image"), System.Drawing.Image)
        Me.butConnect.ImageAlign = CType(resources.GetObject("butConnect.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butConnect.ImageIndex = CType(resources.GetObject("butConnect.ImageIndex"), Integer)
        Me.butConnect.ImeMode = CType(resources.GetObject("butConnect.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butConnect.Location = CType(resources.GetObject("butConnect.Location"), System.Drawing.Point)
        Me.butConnect.Name = "butConnect"
        Me.butConnect.RightToLeft = CType(resources.GetObject("butConnect.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butConnect.Size = CType(resources.GetObject("butConnect.Size"), System.Drawing.Size)
        Me.butConnect.TabIndex = CType(resources.GetObject("butConnect.TabIndex"), Integer)
        Me.butConnect.Text = resources.GetString("butConnect.Text")
        Me.butConnect.TextAlign = CType(resources.GetObject("butConnect.TextAlign"), System.Drawing.ContentAlignment)
        Me.butConnect.Visible = CType(resources.GetObject("butConnect.Visible"), Boolean)
        '
        'chkKeepAlive
        '
        Me.chkKeepAlive.AccessibleDescription = CType(resources.GetObject("chkKeepAlive.AccessibleDescription"), String)
        Me.chkKeepAlive.AccessibleName = CType(resources.GetObject("chkKeepAlive.AccessibleName"), String)
        Me.chkKeepAlive.Anchor = CType(resources.GetObject("chkKeepAlive.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.chkKeepAlive.Appearance = CType(resources.GetObject("chkKeepAlive.Appearance"), System.Windows.Forms.Appearance)
        Me.chkKeepAlive.BackgroundImage = CType(resources.GetObject("chkKeepAlive.BackgroundImage"), System.Drawing.Image)
        Me.chkKeepAlive.CheckAlign = CType(resources.GetObject("chkKeepAlive.CheckAlign"), System.Drawing.ContentAlignment)
        Me.chkKeepAlive.Checked = True
        Me.chkKeepAlive.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkKeepAlive.Dock = CType(resources.GetObject("chkKeepAlive.Dock"), System.Windows.Forms.DockStyle)
        Me.chkKeepAlive.Enabled = CType(resources.GetObject("chkKeepAlive.Enabled"), Boolean)
        Me.chkKeepAlive.FlatStyle = CType(resources.GetObject("chkKeepAlive.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.chkKeepAlive.Font = CType(resources.GetObject("chkKeepAlive.Font"), System.Drawing.Font)
        Me.chkKeepAlive.Image = CType(resources.GetObject("chkKeepAlive.Image"), System.Drawing.Image)
        Me.chkKeepAlive.ImageAlign = CType(resources.GetObject("chkKeepAlive.ImageAlign"), System.Drawing.ContentAlignment)
        Me.chkKeepAlive.ImageIndex = CType(resources.GetObject("chkKeepAlive.ImageIndex"), Integer)
        Me.chkKeepAlive.ImeMode = CType(resources.GetObject("chkKeepAlive.ImeMode"), System.Windows.Forms.ImeMode)
        Me.chkKeepAlive.Location = CType(resources.GetObject("chkKeepAlive.Location"), System.Drawing.Point)
        Me.chkKeepAlive.Name = "chkKeepAlive"
        Me.chkKeepAlive.RightToLeft = CType(resources.GetObject("chkKeepAlive.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.chkKeepAlive.Size = CType(resources.GetObject("chkKeepAlive.Size"), System.Drawing.Size)
        Me.chkKeepAlive.TabIndex = CType(resources.GetObject("chkKeepAlive.TabIndex"), Integer)
        Me.chkKeepAlive.Text = resources.GetString("chkKeepAlive.Text")
        Me.chkKeepAlive.TextAlign = CType(resources.GetObject("chkKeepAlive.TextAlign"), System.Drawing.ContentAlignment)
        Me.chkKeepAlive.Visible = CType(resources.GetObject("chkKeepAlive.Visible"), Boolean)
        '
        'txtKeepAlive
        '
        Me.txtKeepAlive.AccessibleDescription = CType(resources.GetObject("txtKeepAlive.AccessibleDescription"), String)
        Me.txtKeepAlive.AccessibleName = CType(resources.GetObject("txtKeepAlive.AccessibleName"), String)
        Me.txtKeepAlive.Anchor = CType(resources.GetObject("txtKeepAlive.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtKeepAlive.AutoSize = CType(resources.GetObject("txtKeepAlive.AutoSize"), Boolean)
        Me.txtKeepAlive.BackgroundImage = CType(resources.GetObject("txtKeepAlive.BackgroundImage"), System.Drawing.Image)
        Me.txtKeepAlive.Dock = CType(resources.GetObject("txtKeepAlive.Dock"), System.Windows.Forms.DockStyle)
        Me.txtKeepAlive.Enabled = CType(resources.GetObject("txtKeepAlive.Enabled"), Boolean)
        Me.txtKeepAlive.Font = CType(resources.GetObject("txtKeepAlive.Font"), System.Drawing.Font)
        Me.txtKeepAlive.ImeMode = CType(resources.GetObject("txtKeepAlive.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtKeepAlive.Location = CType(resources.GetObject("txtKeepAlive.Location"), System.Drawing.Point)
        Me.txtKeepAlive.MaxLength = CType(resources.GetObject("txtKeepAlive.MaxLength"), Integer)
        Me.txtKeepAlive.Multiline = CType(resources.GetObject("txtKeepAlive.Multiline"), Boolean)
        Me.txtKeepAlive.Name = "txtKeepAlive"
        Me.txtKeepAlive.PasswordChar = CType(resources.GetObject("txtKeepAlive.PasswordChar"), Char)
        Me.txtKeepAlive.RightToLeft = CType(resources.GetObject("txtKeepAlive.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtKeepAlive.ScrollBars = CType(resources.GetObject("txtKeepAlive.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtKeepAlive.Size = CType(resources.GetObject("txtKeepAlive.Size"), System.Drawing.Size)
        Me.txtKeepAlive.TabIndex = CType(resources.GetObject("txtKeepAlive.TabIndex"), Integer)
        Me.txtKeepAlive.Text = resources.GetString("txtKeepAlive.Text")
        Me.txtKeepAlive.TextAlign = CType(resources.GetObject("txtKeepAlive.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtKeepAlive.Visible = CType(resources.GetObject("txtKeepAlive.Visible"), Boolean)
        Me.txtKeepAlive.WordWrap = CType(resources.GetObject("txtKeepAlive.WordWrap"), Boolean)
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
        'FormConnection
        '
        Me.AcceptButton = Me.butOK
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CType(resources.GetObject("$this.AutoScroll"), Boolean)
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.butCancel
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label10, Me.txtKeepAlive, Me.chkKeepAlive, Me.butConnect, Me.ButBrowse, Me.ButHelp, Me.txtHost, Me.Label8, Me.cboProfile, Me.cboStartPage, Me.Label9, Me.chkPassiveMode, Me.txtEntryName, Me.Label7, Me.Label4, Me.Label3, Me.Label2, Me.Label1, Me.butCancel, Me.butOK, Me.txtPassword, Me.txtUsername, Me.txtPort, Me.chkDisableFirewall, Me.txtRemoteDir, Me.txtLocalDir, Me.Label6, Me.Label5})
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
        Me.Name = "FormConnection"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
