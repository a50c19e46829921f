<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormRegister
    Inherits System.Windows.Forms.Form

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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextSERIALNO3 As System.Windows.Forms.TextBox
    Friend WithEvents ButOK As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextName As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextAKEY1 As System.Windows.Forms.TextBox
    Friend WithEvents TextAKEY2 As System.Windows.Forms.TextBox
    Friend WithEvents TextSERIALNO2 As System.Windows.Forms.TextBox
    Friend WithEvents TextAKEY3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextSERIALNO1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButCancel As System.Windows.Forms.Button
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextCIE As System.Windows.Forms.TextBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormRegister))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextName = New System.Windows.Forms.TextBox()
        Me.TextCIE = New System.Windows.Forms.TextBox()
        Me.TextSERIALNO1 = New System.Windows.Forms.TextBox()
        Me.TextSERIALNO2 = New System.Windows.Forms.TextBox()
        Me.TextAKEY1 = New System.Windows.Forms.TextBox()
        Me.TextAKEY2 = New System.Windows.Forms.TextBox()
        Me.TextSERIALNO3 = New System.Windows.Forms.TextBox()
        Me.TextAKEY3 = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ButCancel = New System.Windows.Forms.Button()
        Me.ButOK = New System.Windows.Forms.Button()
        Me.ButHelp = New System.Windows.Forms.Button()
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
        'TextName
        '
        Me.TextName.AccessibleDescription = CType(resources.GetObject("TextName.AccessibleDescription"), String)
        Me.TextName.AccessibleName = CType(resources.GetObject("TextName.AccessibleName"), String)
        Me.TextName.Anchor = CType(resources.GetObject("TextName.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextName.AutoSize = CType(resources.GetObject("TextName.AutoSize"), Boolean)
        Me.TextName.BackgroundImage = CType(resources.GetObject("TextName.BackgroundImage"), System.Drawing.Image)
        Me.TextName.Dock = CType(resources.GetObject("TextName.Dock"), System.Windows.Forms.DockStyle)
        Me.TextName.Enabled = CType(resources.GetObject("TextName.Enabled"), Boolean)
        Me.TextName.Font = CType(resources.GetObject("TextName.Font"), System.Drawing.Font)
        Me.TextName.ImeMode = CType(resources.GetObject("TextName.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextName.Location = CType(resources.GetObject("TextName.Location"), System.Drawing.Point)
        Me.TextName.MaxLength = CType(resources.GetObject("TextName.MaxLength"), Integer)
        Me.TextName.Multiline = CType(resources.GetObject("TextName.Multiline"), Boolean)
        Me.TextName.Name = "TextName"
        Me.TextName.PasswordChar = CType(resources.GetObject("TextName.PasswordChar"), Char)
        Me.TextName.RightToLeft = CType(resources.GetObject("TextName.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextName.ScrollBars = CType(resources.GetObject("TextName.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextName.Size = CType(resources.GetObject("TextName.Size"), System.Drawing.Size)
        Me.TextName.TabIndex = CType(resources.GetObject("TextName.TabIndex"), Integer)
        Me.TextName.Text = resources.GetString("TextName.Text")
        Me.TextName.TextAlign = CType(resources.GetObject("TextName.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextName.Visible = CType(resources.GetObject("TextName.Visible"), Boolean)
        Me.TextName.WordWrap = CType(resources.GetObject("TextName.WordWrap"), Boolean)
        '
        'TextCIE
        '
        Me.TextCIE.AccessibleDescription = CType(resources.GetObject("TextCIE.AccessibleDescription"), String)
        Me.TextCIE.AccessibleName = CType(resources.GetObject("TextCIE.AccessibleName"), String)
        Me.TextCIE.Anchor = CType(resources.GetObject("TextCIE.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextCIE.AutoSize = CType(resources.GetObject("TextCIE.AutoSize"), Boolean)
        Me.TextCIE.BackgroundImage = CType(resources.GetObject("TextCIE.BackgroundImage"), System.Drawing.Image)
        Me.TextCIE.Dock = CType(resources.GetObject("TextCIE.Dock"), System.Windows.Forms.DockStyle)
        Me.TextCIE.Enabled = CType(resources.GetObject("TextCIE.Enabled"), Boolean)
        Me.TextCIE.Font = CType(resources.GetObject("TextCIE.Font"), System.Drawing.Font)
        Me.TextCIE.ImeMode = CType(resources.GetObject("TextCIE.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextCIE.Location = CType(resources.GetObject("TextCIE.Location"), System.Drawing.Point)
        Me.TextCIE.MaxLength = CType(resources.GetObject("TextCIE.MaxLength"), Integer)
        Me.TextCIE.Multiline = CType(resources.GetObject("TextCIE.Multiline"), Boolean)
        Me.TextCIE.Name = "TextCIE"
        Me.TextCIE.PasswordChar = CType(resources.GetObject("TextCIE.PasswordChar"), Char)
        Me.TextCIE.RightToLeft = CType(resources.GetObject("TextCIE.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextCIE.ScrollBars = CType(resources.GetObject("TextCIE.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextCIE.Size = CType(resources.GetObject("TextCIE.Size"), System.Drawing.Size)
        Me.TextCIE.TabIndex = CType(resources.GetObject("TextCIE.TabIndex"), Integer)
        Me.TextCIE.Text = resources.GetString("TextCIE.Text")
        Me.TextCIE.TextAlign = CType(resources.GetObject("TextCIE.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextCIE.Visible = CType(resources.GetObject("TextCIE.Visible"), Boolean)
        Me.TextCIE.WordWrap = CType(resources.GetObject("TextCIE.WordWrap"), Boolean)
        '
        'TextSERIALNO1
        '
        Me.TextSERIALNO1.AccessibleDescription = CType(resources.GetObject("TextSERIALNO1.AccessibleDescription"), String)
        Me.TextSERIALNO1.AccessibleName = CType(resources.GetObject("TextSERIALNO1.AccessibleName"), String)
        Me.TextSERIALNO1.Anchor = CType(resources.GetObject("TextSERIALNO1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextSERIALNO1.AutoSize = CType(resources.GetObject("TextSERIALNO1.AutoSize"), Boolean)
        Me.TextSERIALNO1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TextSERIALNO1.BackgroundImage = CType(resources.GetObject("TextSERIALNO1.BackgroundImage"), System.Drawing.Image)
        Me.TextSERIALNO1.Dock = CType(resources.GetObject("TextSERIALNO1.Dock"), System.Windows.Forms.DockStyle)
        Me.TextSERIALNO1.Enabled = CType(resources.GetObject("TextSERIALNO1.Enabled"), Boolean)
        Me.TextSERIALNO1.Font = CType(resources.GetObject("TextSERIALNO1.Font"), System.Drawing.Font)
        Me.TextSERIALNO1.ImeMode = CType(resources.GetObject("TextSERIALNO1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextSERIALNO1.Location = CType(resources.GetObject("TextSERIALNO1.Location"), System.Drawing.Point)
        Me.TextSERIALNO1.MaxLength = CType(resources.GetObject("TextSERIALNO1.MaxLength"), Integer)
        Me.TextSERIALNO1.Multiline = CType(resources.GetObject("TextSERIALNO1.Multiline"), Boolean)
        Me.TextSERIALNO1.Name = "TextSERIALNO1"
        Me.TextSERIALNO1.PasswordChar = CType(resources.GetObject("TextSERIALNO1.PasswordChar"), Char)
        Me.TextSERIALNO1.ReadOnly = True
        Me.TextSERIALNO1.RightToLeft = CType(resources.GetObject("TextSERIALNO1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextSERIALNO1.ScrollBars = CType(resources.GetObject("TextSERIALNO1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextSERIALNO1.Size = CType(resources.GetObject("TextSERIALNO1.Size"), System.Drawing.Size)
        Me.TextSERIALNO1.TabIndex = CType(resources.GetObject("TextSERIALNO1.TabIndex"), Integer)
        Me.TextSERIALNO1.Text = resources.GetString("TextSERIALNO1.Text")
        Me.TextSERIALNO1.TextAlign = CType(resources.GetObject("TextSERIALNO1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextSERIALNO1.Visible = CType(resources.GetObject("TextSERIALNO1.Visible"), Boolean)
        Me.TextSERIALNO1.WordWrap = CType(resources.GetObject("TextSERIALNO1.WordWrap"), Boolean)
        '
        'TextSERIALNO2
        '
        Me.TextSERIALNO2.AccessibleDescription = CType(resources.GetObject("TextSERIALNO2.AccessibleDescription"), String)
        Me.TextSERIALNO2.AccessibleName = CType(resources.GetObject("TextSERIALNO2.AccessibleName"), String)
        Me.TextSERIALNO2.Anchor = CType(resources.GetObject("TextSERIALNO2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextSERIALNO2.AutoSize = CType(resources.GetObject("TextSERIALNO2.AutoSize"), Boolean)
        Me.TextSERIALNO2.BackgroundImage = CType(resources.GetObject("TextSERIALNO2.BackgroundImage"), System.Drawing.Image)
        Me.TextSERIALNO2.Dock = CType(resources.GetObject("TextSERIALNO2.Dock"), System.Windows.Forms.DockStyle)
        Me.TextSERIALNO2.Enabled = CType(resources.GetObject("TextSERIALNO2.Enabled"), Boolean)
        Me.TextSERIALNO2.Font = CType(resources.GetObject("TextSERIALNO2.Font"), System.Drawing.Font)
        Me.TextSERIALNO2.ImeMode = CType(resources.GetObject("TextSERIALNO2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextSERIALNO2.Location = CType(resources.GetObject("TextSERIALNO2.Location"), System.Drawing.Point)
        Me.TextSERIALNO2.MaxLength = CType(resources.GetObject("TextSERIALNO2.MaxLength"), Integer)
        Me.TextSERIALNO2.Multiline = CType(resources.GetObject("TextSERIALNO2.Multiline"), Boolean)
        Me.TextSERIALNO2.Name = "TextSERIALNO2"
        Me.TextSERIALNO2.PasswordChar = CType(resources.GetObject("TextSERIALNO2.PasswordChar"), Char)
        Me.TextSERIALNO2.RightToLeft = CType(resources.GetObject("TextSERIALNO2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextSERIALNO2.ScrollBars = CType(resources.GetObject("TextSERIALNO2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextSERIALNO2.Size = CType(resources.GetObject("TextSERIALNO2.Size"), System.Drawing.Size)
        Me.TextSERIALNO2.TabIndex = CType(resources.GetObject("TextSERIALNO2.TabIndex"), Integer)
        Me.TextSERIALNO2.Text = resources.GetString("TextSERIALNO2.Text")
        Me.TextSERIALNO2.TextAlign = CType(resources.GetObject("TextSERIALNO2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextSERIALNO2.Visible = CType(resources.GetObject("TextSERIALNO2.Visible"), Boolean)
        Me.TextSERIALNO2.WordWrap = CType(resources.GetObject("TextSERIALNO2.WordWrap"), Boolean)
        '
        'TextAKEY1
        '
        Me.TextAKEY1.AccessibleDescription = CType(resources.GetObject("TextAKEY1.AccessibleDescription"), String)
        Me.TextAKEY1.AccessibleName = CType(resources.GetObject("TextAKEY1.AccessibleName"), String)
        Me.TextAKEY1.Anchor = CType(resources.GetObject("TextAKEY1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextAKEY1.AutoSize = CType(resources.GetObject("TextAKEY1.AutoSize"), Boolean)
        Me.TextAKEY1.BackgroundImage = CType(resources.GetObject("TextAKEY1.BackgroundImage"), System.Drawing.Image)
        Me.TextAKEY1.Dock = CType(resources.GetObject("TextAKEY1.Dock"), System.Windows.Forms.DockStyle)
        Me.TextAKEY1.Enabled = CType(resources.GetObject("TextAKEY1.Enabled"), Boolean)
        Me.TextAKEY1.Font = CType(resources.GetObject("TextAKEY1.Font"), System.Drawing.Font)
        Me.TextAKEY1.ImeMode = CType(resources.GetObject("TextAKEY1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextAKEY1.Location = CType(resources.GetObject("TextAKEY1.Location"), System.Drawing.Point)
        Me.TextAKEY1.MaxLength = CType(resources.GetObject("TextAKEY1.MaxLength"), Integer)
        Me.TextAKEY1.Multiline = CType(resources.GetObject("TextAKEY1.Multiline"), Boolean)
        Me.TextAKEY1.Name = "TextAKEY1"
        Me.TextAKEY1.PasswordChar = CType(resources.GetObject("TextAKEY1.PasswordChar"), Char)
        Me.TextAKEY1.RightToLeft = CType(resources.GetObject("TextAKEY1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextAKEY1.ScrollBars = CType(resources.GetObject("TextAKEY1.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextAKEY1.Size = CType(resources.GetObject("TextAKEY1.Size"), System.Drawing.Size)
        Me.TextAKEY1.TabIndex = CType(resources.GetObject("TextAKEY1.TabIndex"), Integer)
        Me.TextAKEY1.Text = resources.GetString("TextAKEY1.Text")
        Me.TextAKEY1.TextAlign = CType(resources.GetObject("TextAKEY1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextAKEY1.Visible = CType(resources.GetObject("TextAKEY1.Visible"), Boolean)
        Me.TextAKEY1.WordWrap = CType(resources.GetObject("TextAKEY1.WordWrap"), Boolean)
        '
        'TextAKEY2
        '
        Me.TextAKEY2.AccessibleDescription = CType(resources.GetObject("TextAKEY2.AccessibleDescription"), String)
        Me.TextAKEY2.AccessibleName = CType(resources.GetObject("TextAKEY2.AccessibleName"), String)
        Me.TextAKEY2.Anchor = CType(resources.GetObject("TextAKEY2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextAKEY2.AutoSize = CType(resources.GetObject("TextAKEY2.AutoSize"), Boolean)
        Me.TextAKEY2.BackgroundImage = CType(resources.GetObject("TextAKEY2.BackgroundImage"), System.Drawing.Image)
        Me.TextAKEY2.Dock = CType(resources.GetObject("TextAKEY2.Dock"), System.Windows.Forms.DockStyle)
        Me.TextAKEY2.Enabled = CType(resources.GetObject("TextAKEY2.Enabled"), Boolean)
        Me.TextAKEY2.Font = CType(resources.GetObject("TextAKEY2.Font"), System.Drawing.Font)
        Me.TextAKEY2.ImeMode = CType(resources.GetObject("TextAKEY2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextAKEY2.Location = CType(resources.GetObject("TextAKEY2.Location"), System.Drawing.Point)
        Me.TextAKEY2.MaxLength = CType(resources.GetObject("TextAKEY2.MaxLength"), Integer)
        Me.TextAKEY2.Multiline = CType(resources.GetObject("TextAKEY2.Multiline"), Boolean)
        Me.TextAKEY2.Name = "TextAKEY2"
        Me.TextAKEY2.PasswordChar = CType(resources.GetObject("TextAKEY2.PasswordChar"), Char)
        Me.TextAKEY2.RightToLeft = CType(resources.GetObject("TextAKEY2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextAKEY2.ScrollBars = CType(resources.GetObject("TextAKEY2.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextAKEY2.Size = CType(resources.GetObject("TextAKEY2.Size"), System.Drawing.Size)
        Me.TextAKEY2.TabIndex = CType(resources.GetObject("TextAKEY2.TabIndex"), Integer)
        Me.TextAKEY2.Text = resources.GetString("TextAKEY2.Text")
        Me.TextAKEY2.TextAlign = CType(resources.GetObject("TextAKEY2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextAKEY2.Visible = CType(resources.GetObject("TextAKEY2.Visible"), Boolean)
        Me.TextAKEY2.WordWrap = CType(resources.GetObject("TextAKEY2.WordWrap"), Boolean)
        '
        'TextSERIALNO3
        '
        Me.TextSERIALNO3.AccessibleDescription = CType(resources.GetObject("TextSERIALNO3.AccessibleDescription"), String)
        Me.TextSERIALNO3.AccessibleName = CType(resources.GetObject("TextSERIALNO3.AccessibleName"), String)
        Me.TextSERIALNO3.Anchor = CType(resources.GetObject("TextSERIALNO3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextSERIALNO3.AutoSize = CType(resources.GetObject("TextSERIALNO3.AutoSize"), Boolean)
        Me.TextSERIALNO3.BackgroundImage = CType(resources.GetObject("TextSERIALNO3.BackgroundImage"), System.Drawing.Image)
        Me.TextSERIALNO3.Dock = CType(resources.GetObject("TextSERIALNO3.Dock"), System.Windows.Forms.DockStyle)
        Me.TextSERIALNO3.Enabled = CType(resources.GetObject("TextSERIALNO3.Enabled"), Boolean)
        Me.TextSERIALNO3.Font = CType(resources.GetObject("TextSERIALNO3.Font"), System.Drawing.Font)
        Me.TextSERIALNO3.ImeMode = CType(resources.GetObject("TextSERIALNO3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextSERIALNO3.Location = CType(resources.GetObject("TextSERIALNO3.Location"), System.Drawing.Point)
        Me.TextSERIALNO3.MaxLength = CType(resources.GetObject("TextSERIALNO3.MaxLength"), Integer)
        Me.TextSERIALNO3.Multiline = CType(resources.GetObject("TextSERIALNO3.Multiline"), Boolean)
        Me.TextSERIALNO3.Name = "TextSERIALNO3"
        Me.TextSERIALNO3.PasswordChar = CType(resources.GetObject("TextSERIALNO3.PasswordChar"), Char)
        Me.TextSERIALNO3.RightToLeft = CType(resources.GetObject("TextSERIALNO3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextSERIALNO3.ScrollBars = CType(resources.GetObject("TextSERIALNO3.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextSERIALNO3.Size = CType(resources.GetObject("TextSERIALNO3.Size"), System.Drawing.Size)
        Me.TextSERIALNO3.TabIndex = CType(resources.GetObject("TextSERIALNO3.TabIndex"), Integer)
        Me.TextSERIALNO3.Text = resources.GetString("TextSERIALNO3.Text")
        Me.TextSERIALNO3.TextAlign = CType(resources.GetObject("TextSERIALNO3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextSERIALNO3.Visible = CType(resources.GetObject("TextSERIALNO3.Visible"), Boolean)
        Me.TextSERIALNO3.WordWrap = CType(resources.GetObject("TextSERIALNO3.WordWrap"), Boolean)
        '
        'TextAKEY3
        '
        Me.TextAKEY3.AccessibleDescription = CType(resources.GetObject("TextAKEY3.AccessibleDescription"), String)
        Me.TextAKEY3.AccessibleName = CType(resources.GetObject("TextAKEY3.AccessibleName"), String)
        Me.TextAKEY3.Anchor = CType(resources.GetObject("TextAKEY3.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.TextAKEY3.AutoSize = CType(resources.GetObject("TextAKEY3.AutoSize"), Boolean)
        Me.TextAKEY3.BackgroundImage = CType(resources.GetObject("TextAKEY3.BackgroundImage"), System.Drawing.Image)
        Me.TextAKEY3.Dock = CType(resources.GetObject("TextAKEY3.Dock"), System.Windows.Forms.DockStyle)
        Me.TextAKEY3.Enabled = CType(resources.GetObject("TextAKEY3.Enabled"), Boolean)
        Me.TextAKEY3.Font = CType(resources.GetObject("TextAKEY3.Font"), System.Drawing.Font)
        Me.TextAKEY3.ImeMode = CType(resources.GetObject("TextAKEY3.ImeMode"), System.Windows.Forms.ImeMode)
        Me.TextAKEY3.Location = CType(resources.GetObject("TextAKEY3.Location"), System.Drawing.Point)
        Me.TextAKEY3.MaxLength = CType(resources.GetObject("TextAKEY3.MaxLength"), Integer)
        Me.TextAKEY3.Multiline = CType(resources.GetObject("TextAKEY3.Multiline"), Boolean)
        Me.TextAKEY3.Name = "TextAKEY3"
        Me.TextAKEY3.PasswordChar = CType(resources.GetObject("TextAKEY3.PasswordChar"), Char)
        Me.TextAKEY3.RightToLeft = CType(resources.GetObject("TextAKEY3.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.TextAKEY3.ScrollBars = CType(resources.GetObject("TextAKEY3.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.TextAKEY3.Size = CType(resources.GetObject("TextAKEY3.Size"), System.Drawing.Size)
        Me.TextAKEY3.TabIndex = CType(resources.GetObject("TextAKEY3.TabIndex"), Integer)
        Me.TextAKEY3.Text = resources.GetString("TextAKEY3.Text")
        Me.TextAKEY3.TextAlign = CType(resources.GetObject("TextAKEY3.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.TextAKEY3.Visible = CType(resources.GetObject("TextAKEY3.Visible"), Boolean)
        Me.TextAKEY3.WordWrap = CType(resources.GetObject("TextAKEY3.WordWrap"), Boolean)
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
        'ButCancel
        '
        Me.ButCancel.AccessibleDescription = CType(resources.GetObject("ButCancel.AccessibleDescription"), String)
        Me.ButCancel.AccessibleName = CType(resources.GetObject("ButCancel.AccessibleName"), String)
        Me.ButCancel.Anchor = CType(resources.GetObject("ButCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButCancel.BackgroundImage = CType(resources.GetObject("ButCancel.BackgroundImage"), System.Drawing.Image)
        Me.ButCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButCancel.Dock = CType(resources.GetObject("ButCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.ButCancel.Enabled = CType(resources.GetObject("ButCancel.Enabled"), Boolean)
        Me.ButCancel.FlatStyle = CType(resources.GetObject("ButCancel.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButCancel.Font = CType(resources.GetObject("ButCancel.Font"), System.Drawing.Font)
        Me.ButCancel.Image = CType(resources.GetObject("ButCancel.Image"), System.Drawing.Image)
        Me.ButCancel.ImageAlign = CType(resources.GetObject("ButCancel.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButCancel.ImageIndex = CType(resources.GetObject("ButCancel.ImageIndex"), Integer)
        Me.ButCancel.ImeMode = CType(resources.GetObject("ButCancel.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButCancel.Location = CType(resources.GetObject("ButCancel.Location"), System.Drawing.Point)
        Me.ButCancel.Name = "ButCancel"
        Me.ButCancel.RightToLeft = CType(resources.GetObject("ButCancel.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButCancel.Size = CType(resources.GetObject("ButCancel.Size"), System.Drawing.Size)
        Me.ButCancel.TabIndex = CType(resources.GetObject("ButCancel.TabIndex"), Integer)
        Me.ButCancel.Text = resources.GetString("ButCancel.Text")
        Me.ButCancel.TextAlign = CType(resources.GetObject("ButCancel.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButCancel.Visible = CType(resources.GetObject("ButCancel.Visible"), Boolean)
        '
        'ButOK
        '
        Me.ButOK.AccessibleDescription = CType(resources.GetObject("ButOK.AccessibleDescription"), String)
        Me.ButOK.AccessibleName = CType(resources.GetObject("ButOK.AccessibleName"), String)
        Me.ButOK.Anchor = CType(resources.GetObject("ButOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButOK.BackgroundImage = CType(resources.GetObject("ButOK.BackgroundImage"), System.Drawing.Image)
        Me.ButOK.Dock = CType(resources.GetObject("ButOK.Dock"), System.Windows.Forms.DockStyle)
        Me.ButOK.Enabled = CType(resources.GetObject("ButOK.Enabled"), Boolean)
        Me.ButOK.FlatStyle = CType(resources.GetObject("ButOK.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.ButOK.Font = CType(resources.GetObject("ButOK.Font"), System.Drawing.Font)
        Me.ButOK.Image = CType(resources.GetObject("ButOK.Image"), System.Drawing.Image)
        Me.ButOK.ImageAlign = CType(resources.GetObject("ButOK.ImageAlign"), System.Drawing.ContentAlignment)
        Me.ButOK.ImageIndex = CType(resources.GetObject("ButOK.ImageIndex"), Integer)
        Me.ButOK.ImeMode = CType(resources.GetObject("ButOK.ImeMode"), System.Windows.Forms.ImeMode)
        Me.ButOK.Location = CType(resources.GetObject("ButOK.Location"), System.Drawing.Point)
        Me.ButOK.Name = "ButOK"
        Me.ButOK.RightToLeft = CType(resources.GetObject("ButOK.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ButOK.Size = CType(resources.GetObject("ButOK.Size"), System.Drawing.Size)
        Me.ButOK.TabIndex = CType(resources.GetObject("ButOK.TabIndex"), Integer)
        Me.ButOK.Text = resources.GetString("ButOK.Text")
        Me.ButOK.TextAlign = CType(resources.GetObject("ButOK.TextAlign"), System.Drawing.ContentAlignment)
        Me.ButOK.Visible = CType(resources.GetObject("ButOK.Visible"), Boolean)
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
        'FormRegister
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
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButHelp, Me.ButOK, Me.ButCancel, Me.Label9, Me.Label8, Me.Label7, Me.Label5, Me.TextAKEY3, Me.TextSERIALNO3, Me.TextAKEY2, Me.TextAKEY1, Me.TextSERIALNO2, Me.TextSERIALNO1, Me.TextCIE, Me.TextName, Me.Label4, Me.Label3, Me.Label2, Me.Label1})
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
        Me.Name = "FormRegister"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub
End Class
