Option Explicit On 
Option Strict On

Partial Class FormCleanSite
    Inherits System.Windows.Forms.Form


#Region "Windows Form Designer generated code "
    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtDestDir As System.Windows.Forms.TextBox
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents cboConnections As System.Windows.Forms.ComboBox
    Friend WithEvents radByDateTime As System.Windows.Forms.RadioButton
    Friend WithEvents radAllFiles As System.Windows.Forms.RadioButton
    Friend WithEvents dtTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
#End Region

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormCleanSite))
        Me.dtDate = New System.Windows.Forms.DateTimePicker
        Me.butCancel = New System.Windows.Forms.Button
        Me.butOK = New System.Windows.Forms.Button
        Me.dtTime = New System.Windows.Forms.DateTimePicker
        Me.radAllFiles = New System.Windows.Forms.RadioButton
        Me.radByDateTime = New System.Windows.Forms.RadioButton
        Me.cboConnections = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.ButHelp = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDestDir = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'dtDate
        '
        Me.dtDate.AccessibleDescription = CType(resources.GetObject("dtDate.AccessibleDescription"), String)
        Me.dtDate.AccessibleName = CType(resources.GetObject("dtDate.AccessibleName"), String)
        Me.dtDate.Anchor = CType(resources.GetObject("dtDate.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.dtDate.BackgroundImage = CType(resources.GetObject("dtDate.BackgroundImage"), System.Drawing.Image)
        Me.dtDate.CalendarFont = CType(resources.GetObject("dtDate.CalendarFont"), System.Drawing.Font)
        Me.dtDate.Dock = CType(resources.GetObject("dtDate.Dock"), System.Windows.Forms.DockStyle)
        Me.dtDate.DropDownAlign = CType(resources.GetObject("dtDate.DropDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.dtDate.Enabled = CBool(resources.GetObject("dtDate.Enabled"))
        Me.dtDate.Font = CType(resources.GetObject("dtDate.Font"), System.Drawing.Font)
        Me.dtDate.Format = System.Windows.Forms.DateTimePickerFormat.[Long]
        Me.dtDate.ImeMode = CType(resources.GetObject("dtDate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.dtDate.Location = CType(resources.GetObject("dtDate.Location"), System.Drawing.Point)
        Me.dtDate.Name = "dtDate"
        Me.dtDate.RightToLeft = CType(resources.GetObject("dtDate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.dtDate.Size = CType(resources.GetObject("dtDate.Size"), System.Drawing.Size)
        Me.dtDate.TabIndex = CType(resources.GetObject("dtDate.TabIndex"), Integer)
        Me.dtDate.Value = New Date(2001, 1, 11, 15, 56, 0, 0)
        Me.dtDate.Visible = CBool(resources.GetObject("dtDate.Visible"))
        '
        'butCancel
        '
        Me.butCancel.AccessibleDescription = CType(resources.GetObject("butCancel.AccessibleDescription"), String)
        Me.butCancel.AccessibleName = CType(resources.GetObject("butCancel.AccessibleName"), String)
        Me.butCancel.Anchor = CType(resources.GetObject("butCancel.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butCancel.BackgroundImage = CType(resources.GetObject("butCancel.BackgroundImage"), System.Drawing.Image)
        Me.butCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.butCancel.Dock = CType(resources.GetObject("butCancel.Dock"), System.Windows.Forms.DockStyle)
        Me.butCancel.Enabled = CBool(resources.GetObject("butCancel.Enabled"))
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
        Me.butCancel.Visible = CBool(resources.GetObject("butCancel.Visible"))
        '
        'butOK
        '
        Me.butOK.AccessibleDescription = CType(resources.GetObject("butOK.AccessibleDescription"), String)
        Me.butOK.AccessibleName = CType(resources.GetObject("butOK.AccessibleName"), String)
        Me.butOK.Anchor = CType(resources.GetObject("butOK.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butOK.BackgroundImage = CType(resources.GetObject("butOK.BackgroundImage"), System.Drawing.Image)
        Me.butOK.Dock = CType(resources.GetObject("butOK.Dock"), System.Windows.Forms.DockStyle)
        Me.butOK.Enabled = CBool(resources.GetObject("butOK.Enabled"))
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
        Me.butOK.Visible = CBool(resources.GetObject("butOK.Visible"))
        '
        'dtTime
        '
        Me.dtTime.AccessibleDescription = CType(resources.GetObject("dtTime.AccessibleDescription"), String)
        Me.dtTime.AccessibleName = CType(resources.GetObject("dtTime.AccessibleName"), String)
        Me.dtTime.Anchor = CType(resources.GetObject("dtTime.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.dtTime.BackgroundImage = CType(resources.GetObject("dtTime.BackgroundImage"), System.Drawing.Image)
        Me.dtTime.CalendarFont = CType(resources.GetObject("dtTime.CalendarFont"), System.Drawing.Font)
        Me.dtTime.Dock = CType(resources.GetObject("dtTime.Dock"), System.Windows.Forms.DockStyle)
        Me.dtTime.DropDownAlign = CType(resources.GetObject("dtTime.DropDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.dtTime.Enabled = CBool(resources.GetObject("dtTime.Enabled"))
        Me.dtTime.Font = CType(resources.GetObject("dtTime.Font"), System.Drawing.Font)
        Me.dtTime.Format = System.Windows.Forms.DateTimePickerFormat.Time
        Me.dtTime.ImeMode = CType(resources.GetObject("dtTime.ImeMode"), System.Windows.Forms.ImeMode)
        Me.dtTime.Location = CType(resources.GetObject("dtTime.Location"), System.Drawing.Point)
        Me.dtTime.Name = "dtTime"
        Me.dtTime.RightToLeft = CType(resources.GetObject("dtTime.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.dtTime.ShowUpDown = True
        Me.dtTime.Size = CType(resources.GetObject("dtTime.Size"), System.Drawing.Size)
        Me.dtTime.TabIndex = CType(resources.GetObject("dtTime.TabIndex"), Integer)
        Me.dtTime.Value = New Date(2003, 6, 22, 13, 30, 12, 0)
        Me.dtTime.Visible = CBool(resources.GetObject("dtTime.Visible"))
        '
        'radAllFiles
        '
        Me.radAllFiles.AccessibleDescription = CType(resources.GetObject("radAllFiles.AccessibleDescription"), String)
        Me.radAllFiles.AccessibleName = CType(resources.GetObject("radAllFiles.AccessibleName"), String)
        Me.radAllFiles.Anchor = CType(resources.GetObject("radAllFiles.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radAllFiles.Appearance = CType(resources.GetObject("radAllFiles.Appearance"), System.Windows.Forms.Appearance)
        Me.radAllFiles.BackgroundImage = CType(resources.GetObject("radAllFiles.BackgroundImage"), System.Drawing.Image)
        Me.radAllFiles.CheckAlign = CType(resources.GetObject("radAllFiles.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radAllFiles.Checked = True
        Me.radAllFiles.Dock = CType(resources.GetObject("radAllFiles.Dock"), System.Windows.Forms.DockStyle)
        Me.radAllFiles.Enabled = CBool(resources.GetObject("radAllFiles.Enabled"))
        Me.radAllFiles.FlatStyle = CType(resources.GetObject("radAllFiles.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radAllFiles.Font = CType(resources.GetObject("radAllFiles.Font"), System.Drawing.Font)
        Me.radAllFiles.Image = CType(resources.GetObject("radAllFiles.Image"), System.Drawing.Image)
        Me.radAllFiles.ImageAlign = CType(resources.GetObject("radAllFiles.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radAllFiles.ImageIndex = CType(resources.GetObject("radAllFiles.ImageIndex"), Integer)
        Me.radAllFiles.ImeMode = CType(resources.GetObject("radAllFiles.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radAllFiles.Location = CType(resources.GetObject("radAllFiles.Location"), System.Drawing.Point)
        Me.radAllFiles.Name = "radAllFiles"
        Me.radAllFiles.RightToLeft = CType(resources.GetObject("radAllFiles.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radAllFiles.Size = CType(resources.GetObject("radAllFiles.Size"), System.Drawing.Size)
        Me.radAllFiles.TabIndex = CType(resources.GetObject("radAllFiles.TabIndex"), Integer)
        Me.radAllFiles.TabStop = True
        Me.radAllFiles.Text = resources.GetString("radAllFiles.Text")
        Me.radAllFiles.TextAlign = CType(resources.GetObject("radAllFiles.TextAlign"), System.Drawing.ContentAlignment)
        Me.radAllFiles.Visible = CBool(resources.GetObject("radAllFiles.Visible"))
        '
        'radByDateTime
        '
        Me.radByDateTime.AccessibleDescription = CType(resources.GetObject("radByDateTime.AccessibleDescription"), String)
        Me.radByDateTime.AccessibleName = CType(resources.GetObject("radByDateTime.AccessibleName"), String)
        Me.radByDateTime.Anchor = CType(resources.GetObject("radByDateTime.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.radByDateTime.Appearance = CType(resources.GetObject("radByDateTime.Appearance"), System.Windows.Forms.Appearance)
        Me.radByDateTime.BackgroundImage = CType(resources.GetObject("radByDateTime.BackgroundImage"), System.Drawing.Image)
        Me.radByDateTime.CheckAlign = CType(resources.GetObject("radByDateTime.CheckAlign"), System.Drawing.ContentAlignment)
        Me.radByDateTime.Dock = CType(resources.GetObject("radByDateTime.Dock"), System.Windows.Forms.DockStyle)
        Me.radByDateTime.Enabled = CBool(resources.GetObject("radByDateTime.Enabled"))
        Me.radByDateTime.FlatStyle = CType(resources.GetObject("radByDateTime.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.radByDateTime.Font = CType(resources.GetObject("radByDateTime.Font"), System.Drawing.Font)
        Me.radByDateTime.Image = CType(resources.GetObject("radByDateTime.Image"), System.Drawing.Image)
        Me.radByDateTime.ImageAlign = CType(resources.GetObject("radByDateTime.ImageAlign"), System.Drawing.ContentAlignment)
        Me.radByDateTime.ImageIndex = CType(resources.GetObject("radByDateTime.ImageIndex"), Integer)
        Me.radByDateTime.ImeMode = CType(resources.GetObject("radByDateTime.ImeMode"), System.Windows.Forms.ImeMode)
        Me.radByDateTime.Location = CType(resources.GetObject("radByDateTime.Location"), System.Drawing.Point)
        Me.radByDateTime.Name = "radByDateTime"
        Me.radByDateTime.RightToLeft = CType(resources.GetObject("radByDateTime.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.radByDateTime.Size = CType(resources.GetObject("radByDateTime.Size"), System.Drawing.Size)
        Me.radByDateTime.TabIndex = CType(resources.GetObject("radByDateTime.TabIndex"), Integer)
        Me.radByDateTime.Text = resources.GetString("radByDateTime.Text")
        Me.radByDateTime.TextAlign = CType(resources.GetObject("radByDateTime.TextAlign"), System.Drawing.ContentAlignment)
        Me.radByDateTime.Visible = CBool(resources.GetObject("radByDateTime.Visible"))
        '
        'cboConnections
        '
        Me.cboConnections.AccessibleDescription = CType(resources.GetObject("cboConnections.AccessibleDescription"), String)
        Me.cboConnections.AccessibleName = CType(resources.GetObject("cboConnections.AccessibleName"), String)
        Me.cboConnections.Anchor = CType(resources.GetObject("cboConnections.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboConnections.BackgroundImage = CType(resources.GetObject("cboConnections.BackgroundImage"), System.Drawing.Image)
        Me.cboConnections.Dock = CType(resources.GetObject("cboConnections.Dock"), System.Windows.Forms.DockStyle)
        Me.cboConnections.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConnections.Enabled = CBool(resources.GetObject("cboConnections.Enabled"))
        Me.cboConnections.Font = CType(resources.GetObject("cboConnections.Font"), System.Drawing.Font)
        Me.cboConnections.ImeMode = CType(resources.GetObject("cboConnections.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboConnections.IntegralHeight = CBool(resources.GetObject("cboConnections.IntegralHeight"))
        Me.cboConnections.ItemHeight = CType(resources.GetObject("cboConnections.ItemHeight"), Integer)
        Me.cboConnections.Location = CType(resources.GetObject("cboConnections.Location"), System.Drawing.Point)
        Me.cboConnections.MaxDropDownItems = CType(resources.GetObject("cboConnections.MaxDropDownItems"), Integer)
        Me.cboConnections.MaxLength = CType(resources.GetObject("cboConnections.MaxLength"), Integer)
        Me.cboConnections.Name = "cboConnections"
        Me.cboConnections.RightToLeft = CType(resources.GetObject("cboConnections.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboConnections.Size = CType(resources.GetObject("cboConnections.Size"), System.Drawing.Size)
        Me.cboConnections.TabIndex = CType(resources.GetObject("cboConnections.TabIndex"), Integer)
        Me.cboConnections.Text = resources.GetString("cboConnections.Text")
        Me.cboConnections.Visible = CBool(resources.GetObject("cboConnections.Visible"))
        '
        'Label1
        '
        Me.Label1.AccessibleDescription = CType(resources.GetObject("Label1.AccessibleDescription"), String)
        Me.Label1.AccessibleName = CType(resources.GetObject("Label1.AccessibleName"), String)
        Me.Label1.Anchor = CType(resources.GetObject("Label1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = CBool(resources.GetObject("Label1.AutoSize"))
        Me.Label1.Dock = CType(resources.GetObject("Label1.Dock"), System.Windows.Forms.DockStyle)
        Me.Label1.Enabled = CBool(resources.GetObject("Label1.Enabled"))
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
        Me.Label1.Visible = CBool(resources.GetObject("Label1.Visible"))
        '
        'ButHelp
        '
        Me.ButHelp.AccessibleDescription = CType(resources.GetObject("ButHelp.AccessibleDescription"), String)
        Me.ButHelp.AccessibleName = CType(resources.GetObject("ButHelp.AccessibleName"), String)
        Me.ButHelp.Anchor = CType(resources.GetObject("ButHelp.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.ButHelp.BackgroundImage = CType(resources.GetObject("ButHelp.BackgroundImage"), System.Drawing.Image)
        Me.ButHelp.Dock = CType(resources.GetObject("ButHelp.Dock"), System.Windows.Forms.DockStyle)
        Me.ButHelp.Enabled = CBool(resources.GetObject("ButHelp.Enabled"))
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
        Me.ButHelp.Visible = CBool(resources.GetObject("ButHelp.Visible"))
        '
        'Label2
        '
        Me.Label2.AccessibleDescription = CType(resources.GetObject("Label2.AccessibleDescription"), String)
        Me.Label2.AccessibleName = CType(resources.GetObject("Label2.AccessibleName"), String)
        Me.Label2.Anchor = CType(resources.GetObject("Label2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Label2.AutoSize = CBool(resources.GetObject("Label2.AutoSize"))
        Me.Label2.Dock = CType(resources.GetObject("Label2.Dock"), System.Windows.Forms.DockStyle)
        Me.Label2.Enabled = CBool(resources.GetObject("Label2.Enabled"))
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
        Me.Label2.Visible = CBool(resources.GetObject("Label2.Visible"))
        '
        'txtDestDir
        '
        Me.txtDestDir.AccessibleDescription = CType(resources.GetObject("txtDestDir.AccessibleDescription"), String)
        Me.txtDestDir.AccessibleName = CType(resources.GetObject("txtDestDir.AccessibleName"), String)
        Me.txtDestDir.Anchor = CType(resources.GetObject("txtDestDir.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtDestDir.AutoSize = CBool(resources.GetObject("txtDestDir.AutoSize"))
        Me.txtDestDir.BackgroundImage = CType(resources.GetObject("txtDestDir.BackgroundImage"), System.Drawing.Image)
        Me.txtDestDir.Dock = CType(resources.GetObject("txtDestDir.Dock"), System.Windows.Forms.DockStyle)
        Me.txtDestDir.Enabled = CBool(resources.GetObject("txtDestDir.Enabled"))
        Me.txtDestDir.Font = CType(resources.GetObject("txtDestDir.Font"), System.Drawing.Font)
        Me.txtDestDir.ImeMode = CType(resources.GetObject("txtDestDir.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtDestDir.Location = CType(resources.GetObject("txtDestDir.Location"), System.Drawing.Point)
        Me.txtDestDir.MaxLength = CType(resources.GetObject("txtDestDir.MaxLength"), Integer)
        Me.txtDestDir.Multiline = CBool(resources.GetObject("txtDestDir.Multiline"))
        Me.txtDestDir.Name = "txtDestDir"
        Me.txtDestDir.PasswordChar = CType(resources.GetObject("txtDestDir.PasswordChar"), Char)
        Me.txtDestDir.RightToLeft = CType(resources.GetObject("txtDestDir.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtDestDir.ScrollBars = CType(resources.GetObject("txtDestDir.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtDestDir.Size = CType(resources.GetObject("txtDestDir.Size"), System.Drawing.Size)
        Me.txtDestDir.TabIndex = CType(resources.GetObject("txtDestDir.TabIndex"), Integer)
        Me.txtDestDir.Text = resources.GetString("txtDestDir.Text")
        Me.txtDestDir.TextAlign = CType(resources.GetObject("txtDestDir.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtDestDir.Visible = CBool(resources.GetObject("txtDestDir.Visible"))
        Me.txtDestDir.WordWrap = CBool(resources.GetObject("txtDestDir.WordWrap"))
        '
        'FormCleanSite
        '
        Me.AcceptButton = Me.butOK
        Me.AccessibleDescription = CType(resources.GetObject("$this.AccessibleDescription"), String)
        Me.AccessibleName = CType(resources.GetObject("$this.AccessibleName"), String)
        Me.Anchor = CType(resources.GetObject("$this.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AutoScaleBaseSize = CType(resources.GetObject("$this.AutoScaleBaseSize"), System.Drawing.Size)
        Me.AutoScroll = CBool(resources.GetObject("$this.AutoScroll"))
        Me.AutoScrollMargin = CType(resources.GetObject("$this.AutoScrollMargin"), System.Drawing.Size)
        Me.AutoScrollMinSize = CType(resources.GetObject("$this.AutoScrollMinSize"), System.Drawing.Size)
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.CancelButton = Me.butCancel
        Me.ClientSize = CType(resources.GetObject("$this.ClientSize"), System.Drawing.Size)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.txtDestDir, Me.Label2, Me.ButHelp, Me.Label1, Me.cboConnections, Me.radByDateTime, Me.radAllFiles, Me.butCancel, Me.butOK, Me.dtDate, Me.dtTime})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CBool(resources.GetObject("$this.Enabled"))
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximizeBox = False
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.MinimizeBox = False
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormCleanSite"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CBool(resources.GetObject("$this.Visible"))
        Me.ResumeLayout(False)

    End Sub

End Class
