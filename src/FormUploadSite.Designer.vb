<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormUploadSite
    Inherits System.Windows.Forms.Form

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

    Friend WithEvents butBrowse As System.Windows.Forms.Button
    Friend WithEvents butOK As System.Windows.Forms.Button
    Friend WithEvents dtDate As System.Windows.Forms.DateTimePicker
    Friend WithEvents dtTime As System.Windows.Forms.DateTimePicker
    Friend WithEvents txtSourceDir As System.Windows.Forms.TextBox
    Friend WithEvents radAllFiles As System.Windows.Forms.RadioButton
    Friend WithEvents butNew As System.Windows.Forms.Button
    Friend WithEvents radByDateTime As System.Windows.Forms.RadioButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboConnections As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButHelp As System.Windows.Forms.Button
    Friend WithEvents butCancel As System.Windows.Forms.Button
    Friend WithEvents txtDestDir As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormUploadSite))
        Me.dtDate = New System.Windows.Forms.DateTimePicker
        Me.butCancel = New System.Windows.Forms.Button
        Me.butOK = New System.Windows.Forms.Button
        Me.dtTime = New System.Windows.Forms.DateTimePicker
        Me.radAllFiles = New System.Windows.Forms.RadioButton
        Me.radByDateTime = New System.Windows.Forms.RadioButton
        Me.cboConnections = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtSourceDir = New System.Windows.Forms.TextBox
        Me.butBrowse = New System.Windows.Forms.Button
        Me.butNew = New System.Windows.Forms.Button
        Me.ButHelp = New System.Windows.Forms.Button
        Me.txtDestDir = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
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
        Me.dtDate.Enabled = CType(resources.GetObject("dtDate.Enabled"), Boolean)
        Me.dtDate.Font = CType(resources.GetObject("dtDate.Font"), System.Drawing.Font)
        Me.dtDate.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtDate.ImeMode = CType(resources.GetObject("dtDate.ImeMode"), System.Windows.Forms.ImeMode)
        Me.dtDate.Location = CType(resources.GetObject("dtDate.Location"), System.Drawing.Point)
        Me.dtDate.Name = "dtDate"
        Me.dtDate.RightToLeft = CType(resources.GetObject("dtDate.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.dtDate.Size = CType(resources.GetObject("dtDate.Size"), System.Drawing.Size)
        Me.dtDate.TabIndex = CType(resources.GetObject("dtDate.TabIndex"), Integer)
        Me.dtDate.Value = New Date(2001, 1, 11, 15, 56, 0, 0)
        Me.dtDate.Visible = CType(resources.GetObject("dtDate.Visible"), Boolean)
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
        'dtTime
        '
        Me.dtTime.AccessibleDescription = CType(resources.GetObject("dtTime.AccessibleDescription"), String)
        Me.dtTime.AccessibleName = CType(resources.GetObject("dtTime.AccessibleName"), String)
        Me.dtTime.Anchor = CType(resources.GetObject("dtTime.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.dtTime.BackgroundImage = CType(resources.GetObject("dtTime.BackgroundImage"), System.Drawing.Image)
        Me.dtTime.CalendarFont = CType(resources.GetObject("dtTime.CalendarFont"), System.Drawing.Font)
        Me.dtTime.Dock = CType(resources.GetObject("dtTime.Dock"), System.Windows.Forms.DockStyle)
        Me.dtTime.DropDownAlign = CType(resources.GetObject("dtTime.DropDownAlign"), System.Windows.Forms.LeftRightAlignment)
        Me.dtTime.Enabled = CType(resources.GetObject("dtTime.Enabled"), Boolean)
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
        Me.dtTime.Visible = CType(resources.GetObject("dtTime.Visible"), Boolean)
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
        Me.radAllFiles.Enabled = CType(resources.GetObject("radAllFiles.Enabled"), Boolean)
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
        Me.radAllFiles.Visible = CType(resources.GetObject("radAllFiles.Visible"), Boolean)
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
        Me.radByDateTime.Enabled = CType(resources.GetObject("radByDateTime.Enabled"), Boolean)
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
        Me.radByDateTime.Visible = CType(resources.GetObject("radByDateTime.Visible"), Boolean)
        '
        'cboConnections
        '
        Me.cboConnections.AccessibleDescription = CType(resources.GetObject("cboConnections.AccessibleDescription"), String)
        Me.cboConnections.AccessibleName = CType(resources.GetObject("cboConnections.AccessibleName"), String)
        Me.cboConnections.Anchor = CType(resources.GetObject("cboConnections.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboConnections.BackgroundImage = CType(resources.GetObject("cboConnections.BackgroundImage"), System.Drawing.Image)
        Me.cboConnections.Dock = CType(resources.GetObject("cboConnections.Dock"), System.Windows.Forms.DockStyle)
        Me.cboConnections.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboConnections.Enabled = CType(resources.GetObject("cboConnections.Enabled"), Boolean)
        Me.cboConnections.Font = CType(resources.GetObject("cboConnections.Font"), System.Drawing.Font)
        Me.cboConnections.ImeMode = CType(resources.GetObject("cboConnections.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboConnections.IntegralHeight = CType(resources.GetObject("cboConnections.IntegralHeight"), Boolean)
        Me.cboConnections.ItemHeight = CType(resources.GetObject("cboConnections.ItemHeight"), Integer)
        Me.cboConnections.Location = CType(resources.GetObject("cboConnections.Location"), System.Drawing.Point)
        Me.cboConnections.MaxDropDownItems = CType(resources.GetObject("cboConnections.MaxDropDownItems"), Integer)
        Me.cboConnections.MaxLength = CType(resources.GetObject("cboConnections.MaxLength"), Integer)
        Me.cboConnections.Name = "cboConnections"
        Me.cboConnections.RightToLeft = CType(resources.GetObject("cboConnections.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboConnections.Size = CType(resources.GetObject("cboConnections.Size"), System.Drawing.Size)
        Me.cboConnections.TabIndex = CType(resources.GetObject("cboConnections.TabIndex"), Integer)
        Me.cboConnections.Text = resources.GetString("cboConnections.Text")
        Me.cboConnections.Visible = CType(resources.GetObject("cboConnections.Visible"), Boolean)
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
        'txtSourceDir
        '
        Me.txtSourceDir.AccessibleDescription = CType(resources.GetObject("txtSourceDir.AccessibleDescription"), String)
        Me.txtSourceDir.AccessibleName = CType(resources.GetObject("txtSourceDir.AccessibleName"), String)
        Me.txtSourceDir.Anchor = CType(resources.GetObject("txtSourceDir.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtSourceDir.AutoSize = CType(resources.GetObject("txtSourceDir.AutoSize"), Boolean)
        Me.txtSourceDir.BackgroundImage = CType(resources.GetObject("txtSourceDir.BackgroundImage"), System.Drawing.Image)
        Me.txtSourceDir.Dock = CType(resources.GetObject("txtSourceDir.Dock"), System.Windows.Forms.DockStyle)
        Me.txtSourceDir.Enabled = CType(resources.GetObject("txtSourceDir.Enabled"), Boolean)
        Me.txtSourceDir.Font = CType(resources.GetObject("txtSourceDir.Font"), System.Drawing.Font)
        Me.txtSourceDir.ImeMode = CType(resources.GetObject("txtSourceDir.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtSourceDir.Location = CType(resources.GetObject("txtSourceDir.Location"), System.Drawing.Point)
        Me.txtSourceDir.MaxLength = CType(resources.GetObject("txtSourceDir.MaxLength"), Integer)
        Me.txtSourceDir.Multiline = CType(resources.GetObject("txtSourceDir.Multiline"), Boolean)
        Me.txtSourceDir.Name = "txtSourceDir"
        Me.txtSourceDir.PasswordChar = CType(resources.GetObject("txtSourceDir.PasswordChar"), Char)
        Me.txtSourceDir.RightToLeft = CType(resources.GetObject("txtSourceDir.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtSourceDir.ScrollBars = CType(resources.GetObject("txtSourceDir.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtSourceDir.Size = CType(resources.GetObject("txtSourceDir.Size"), System.Drawing.Size)
        Me.txtSourceDir.TabIndex = CType(resources.GetObject("txtSourceDir.TabIndex"), Integer)
        Me.txtSourceDir.Text = resources.GetString("txtSourceDir.Text")
        Me.txtSourceDir.TextAlign = CType(resources.GetObject("txtSourceDir.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtSourceDir.Visible = CType(resources.GetObject("txtSourceDir.Visible"), Boolean)
        Me.txtSourceDir.WordWrap = CType(resources.GetObject("txtSourceDir.WordWrap"), Boolean)
        '
        'butBrowse
        '
        Me.butBrowse.AccessibleDescription = CType(resources.GetObject("butBrowse.AccessibleDescription"), String)
        Me.butBrowse.AccessibleName = CType(resources.GetObject("butBrowse.AccessibleName"), String)
        Me.butBrowse.Anchor = CType(resources.GetObject("butBrowse.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butBrowse.BackgroundImage = CType(resources.GetObject("butBrowse.BackgroundImage"), System.Drawing.Image)
        Me.butBrowse.Dock = CType(resources.GetObject("butBrowse.Dock"), System.Windows.Forms.DockStyle)
        Me.butBrowse.Enabled = CType(resources.GetObject("butBrowse.Enabled"), Boolean)
        Me.butBrowse.FlatStyle = CType(resources.GetObject("butBrowse.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butBrowse.Font = CType(resources.GetObject("butBrowse.Font"), System.Drawing.Font)
        Me.butBrowse.Image = CType(resources.GetObject("butBrowse.Image"), System.Drawing.Image)
        Me.butBrowse.ImageAlign = CType(resources.GetObject("butBrowse.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butBrowse.ImageIndex = CType(resources.GetObject("butBrowse.ImageIndex"), Integer)
        Me.butBrowse.ImeMode = CType(resources.GetObject("butBrowse.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butBrowse.Location = CType(resources.GetObject("butBrowse.Location"), System.Drawing.Point)
        Me.butBrowse.Name = "butBrowse"
        Me.butBrowse.RightToLeft = CType(resources.GetObject("butBrowse.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butBrowse.Size = CType(resources.GetObject("butBrowse.Size"), System.Drawing.Size)
        Me.butBrowse.TabIndex = CType(resources.GetObject("butBrowse.TabIndex"), Integer)
        Me.butBrowse.Text = resources.GetString("butBrowse.Text")
        Me.butBrowse.TextAlign = CType(resources.GetObject("butBrowse.TextAlign"), System.Drawing.ContentAlignment)
        Me.butBrowse.Visible = CType(resources.GetObject("butBrowse.Visible"), Boolean)
        '
        'butNew
        '
        Me.butNew.AccessibleDescription = CType(resources.GetObject("butNew.AccessibleDescription"), String)
        Me.butNew.AccessibleName = CType(resources.GetObject("butNew.AccessibleName"), String)
        Me.butNew.Anchor = CType(resources.GetObject("butNew.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butNew.BackgroundImage = CType(resources.GetObject("butNew.BackgroundImage"), System.Drawing.Image)
        Me.butNew.Dock = CType(resources.GetObject("butNew.Dock"), System.Windows.Forms.DockStyle)
        Me.butNew.Enabled = CType(resources.GetObject("butNew.Enabled"), Boolean)
        Me.butNew.FlatStyle = CType(resources.GetObject("butNew.FlatStyle"), System.Windows.Forms.FlatStyle)
        Me.butNew.Font = CType(resources.GetObject("butNew.Font"), System.Drawing.Font)
        Me.butNew.Image = CType(resources.GetObject("butNew.Image"), System.Drawing.Image)
        Me.butNew.ImageAlign = CType(resources.GetObject("butNew.ImageAlign"), System.Drawing.ContentAlignment)
        Me.butNew.ImageIndex = CType(resources.GetObject("butNew.ImageIndex"), Integer)
        Me.butNew.ImeMode = CType(resources.GetObject("butNew.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butNew.Location = CType(resources.GetObject("butNew.Location"), System.Drawing.Point)
        Me.butNew.Name = "butNew"
        Me.butNew.RightToLeft = CType(resources.GetObject("butNew.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butNew.Size = CType(resources.GetObject("butNew.Size"), System.Drawing.Size)
        Me.butNew.TabIndex = CType(resources.GetObject("butNew.TabIndex"), Integer)
        Me.butNew.Text = resources.GetString("butNew.Text")
        Me.butNew.TextAlign = CType(resources.GetObject("butNew.TextAlign"), System.Drawing.ContentAlignment)
        Me.butNew.Visible = CType(resources.GetObject("butNew.Visible"), Boolean)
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
        'txtDestDir
        '
        Me.txtDestDir.AccessibleDescription = CType(resources.GetObject("txtDestDir.AccessibleDescription"), String)
        Me.txtDestDir.AccessibleName = CType(resources.GetObject("txtDestDir.AccessibleName"), String)
        Me.txtDestDir.Anchor = CType(resources.GetObject("txtDestDir.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.txtDestDir.AutoSize = CType(resources.GetObject("txtDestDir.AutoSize"), Boolean)
        Me.txtDestDir.BackgroundImage = CType(resources.GetObject("txtDestDir.BackgroundImage"), System.Drawing.Image)
        Me.txtDestDir.Dock = CType(resources.GetObject("txtDestDir.Dock"), System.Windows.Forms.DockStyle)
        Me.txtDestDir.Enabled = CType(resources.GetObject("txtDestDir.Enabled"), Boolean)
        Me.txtDestDir.Font = CType(resources.GetObject("txtDestDir.Font"), System.Drawing.Font)
        Me.txtDestDir.ImeMode = CType(resources.GetObject("txtDestDir.ImeMode"), System.Windows.Forms.ImeMode)
        Me.txtDestDir.Location = CType(resources.GetObject("txtDestDir.Location"), System.Drawing.Point)
        Me.txtDestDir.MaxLength = CType(resources.GetObject("txtDestDir.MaxLength"), Integer)
        Me.txtDestDir.Multiline = CType(resources.GetObject("txtDestDir.Multiline"), Boolean)
        Me.txtDestDir.Name = "txtDestDir"
        Me.txtDestDir.PasswordChar = CType(resources.GetObject("txtDestDir.PasswordChar"), Char)
        Me.txtDestDir.RightToLeft = CType(resources.GetObject("txtDestDir.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.txtDestDir.ScrollBars = CType(resources.GetObject("txtDestDir.ScrollBars"), System.Windows.Forms.ScrollBars)
        Me.txtDestDir.Size = CType(resources.GetObject("txtDestDir.Size"), System.Drawing.Size)
        Me.txtDestDir.TabIndex = CType(resources.GetObject("txtDestDir.TabIndex"), Integer)
        Me.txtDestDir.Text = resources.GetString("txtDestDir.Text")
        Me.txtDestDir.TextAlign = CType(resources.GetObject("txtDestDir.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.txtDestDir.Visible = CType(resources.GetObject("txtDestDir.Visible"), Boolean)
        Me.txtDestDir.WordWrap = CType(resources.GetObject("txtDestDir.WordWrap"), Boolean)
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
        'FormUploadSite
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
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label4, Me.txtDestDir, Me.ButHelp, Me.butNew, Me.butBrowse, Me.txtSourceDir, Me.Label3, Me.Label1, Me.cboConnections, Me.radByDateTime, Me.radAllFiles, Me.butCancel, Me.butOK, Me.dtDate, Me.dtTime})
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
        Me.Name = "FormUploadSite"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.ShowInTaskbar = False
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        Me.ResumeLayout(False)

    End Sub

End Class
