Partial Class FormProgress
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
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblFilename As System.Windows.Forms.Label
    Friend WithEvents lblAllBytes As System.Windows.Forms.Label
    Friend WithEvents lblAllFiles As System.Windows.Forms.Label
    Friend WithEvents butAbort As System.Windows.Forms.Button
    Friend WithEvents lblAllTime As System.Windows.Forms.Label
    Friend WithEvents lblCurrentBytes As System.Windows.Forms.Label
    Friend WithEvents lblCurrentTime As System.Windows.Forms.Label
    Friend WithEvents pbCurrent As System.Windows.Forms.ProgressBar
    Friend WithEvents lblAvgSpeed As System.Windows.Forms.Label
    Friend WithEvents pbAll As System.Windows.Forms.ProgressBar
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblCurrentSpeed As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ButClose As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkCloseWhenDone As System.Windows.Forms.CheckBox
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormProgress))
		Me.GroupBox1 = New System.Windows.Forms.GroupBox
		Me.lblFilename = New System.Windows.Forms.Label
		Me.Label5 = New System.Windows.Forms.Label
		Me.lblCurrentTime = New System.Windows.Forms.Label
		Me.lblCurrentBytes = New System.Windows.Forms.Label
		Me.pbCurrent = New System.Windows.Forms.ProgressBar
		Me.Label2 = New System.Windows.Forms.Label
		Me.Label1 = New System.Windows.Forms.Label
		Me.GroupBox2 = New System.Windows.Forms.GroupBox
		Me.lblAllFiles = New System.Windows.Forms.Label
		Me.Label9 = New System.Windows.Forms.Label
		Me.lblAllTime = New System.Windows.Forms.Label
		Me.lblAllBytes = New System.Windows.Forms.Label
		Me.pbAll = New System.Windows.Forms.ProgressBar
		Me.Label3 = New System.Windows.Forms.Label
		Me.Label4 = New System.Windows.Forms.Label
		Me.butAbort = New System.Windows.Forms.Button
		Me.GroupBox3 = New System.Windows.Forms.GroupBox
		Me.lblAvgSpeed = New System.Windows.Forms.Label
		Me.lblCurrentSpeed = New System.Windows.Forms.Label
		Me.Label7 = New System.Windows.Forms.Label
		Me.Label6 = New System.Windows.Forms.Label
		Me.chkCloseWhenDone = New System.Windows.Forms.CheckBox
		Me.ButClose = New System.Windows.Forms.Button
		Me.GroupBox1.SuspendLayout()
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
		Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblFilename, Me.Label5, Me.lblCurrentTime, Me.lblCurrentBytes, Me.pbCurrent, Me.Label2, Me.Label1})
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
		'lblFilename
		'
		Me.lblFilename.AccessibleDescription = CType(resources.GetObject("lblFilename.AccessibleDescription"), String)
		Me.lblFilename.AccessibleName = CType(resources.GetObject("lblFilename.AccessibleName"), String)
		Me.lblFilename.Anchor = CType(resources.GetObject("lblFilename.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblFilename.AutoSize = CType(resources.GetObject("lblFilename.AutoSize"), Boolean)
		Me.lblFilename.Dock = CType(resources.GetObject("lblFilename.Dock"), System.Windows.Forms.DockStyle)
		Me.lblFilename.Enabled = CType(resources.GetObject("lblFilename.Enabled"), Boolean)
		Me.lblFilename.Font = CType(resources.GetObject("lblFilename.Font"), System.Drawing.Font)
		Me.lblFilename.Image = CType(resources.GetObject("lblFilename.Image"), System.Drawing.Image)
		Me.lblFilename.ImageAlign = CType(resources.GetObject("lblFilename.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblFilename.ImageIndex = CType(resources.GetObject("lblFilename.ImageIndex"), Integer)
		Me.lblFilename.ImeMode = CType(resources.GetObject("lblFilename.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblFilename.Location = CType(resources.GetObject("lblFilename.Location"), System.Drawing.Point)
		Me.lblFilename.Name = "lblFilename"
		Me.lblFilename.RightToLeft = CType(resources.GetObject("lblFilename.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblFilename.Size = CType(resources.GetObject("lblFilename.Size"), System.Drawing.Size)
		Me.lblFilename.TabIndex = CType(resources.GetObject("lblFilename.TabIndex"), Integer)
		Me.lblFilename.Text = resources.GetString("lblFilename.Text")
		Me.lblFilename.TextAlign = CType(resources.GetObject("lblFilename.TextAlign"), System.Drawing.ContentAlignment)
		Me.lblFilename.Visible = CType(resources.GetObject("lblFilename.Visible"), Boolean)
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
		'lblCurrentTime
		'
		Me.lblCurrentTime.AccessibleDescription = CType(resources.GetObject("lblCurrentTime.AccessibleDescription"), String)
		Me.lblCurrentTime.AccessibleName = CType(resources.GetObject("lblCurrentTime.AccessibleName"), String)
		Me.lblCurrentTime.Anchor = CType(resources.GetObject("lblCurrentTime.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblCurrentTime.AutoSize = CType(resources.GetObject("lblCurrentTime.AutoSize"), Boolean)
		Me.lblCurrentTime.Dock = CType(resources.GetObject("lblCurrentTime.Dock"), System.Windows.Forms.DockStyle)
		Me.lblCurrentTime.Enabled = CType(resources.GetObject("lblCurrentTime.Enabled"), Boolean)
		Me.lblCurrentTime.Font = CType(resources.GetObject("lblCurrentTime.Font"), System.Drawing.Font)
		Me.lblCurrentTime.Image = CType(resources.GetObject("lblCurrentTime.Image"), System.Drawing.Image)
		Me.lblCurrentTime.ImageAlign = CType(resources.GetObject("lblCurrentTime.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblCurrentTime.ImageIndex = CType(resources.GetObject("lblCurrentTime.ImageIndex"), Integer)
		Me.lblCurrentTime.ImeMode = CType(resources.GetObject("lblCurrentTime.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblCurrentTime.Location = CType(resources.GetObject("lblCurrentTime.Location"), System.Drawing.Point)
		Me.lblCurrentTime.Name = "lblCurrentTime"
		Me.lblCurrentTime.RightToLeft = CType(resources.GetObject("lblCurrentTime.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblCurrentTime.Size = CType(resources.GetObject("lblCurrentTime.Size"), System.Drawing.Size)
		Me.lblCurrentTime.TabIndex = CType(resources.GetObject("lblCurrentTime.TabIndex"), Integer)
		Me.lblCurrentTime.Text = resources.GetString("lblCurrentTime.Text")
		Me.lblCurrentTime.TextAlign = CType(resources.GetObject("lblCurrentTime.TextAlign"), System.Drawing.ContentAlignment)
		Me.lblCurrentTime.Visible = CType(resources.GetObject("lblCurrentTime.Visible"), Boolean)
		'
		'lblCurrentBytes
		'
		Me.lblCurrentBytes.AccessibleDescription = CType(resources.GetObject("lblCurrentBytes.AccessibleDescription"), String)
		Me.lblCurrentBytes.AccessibleName = CType(resources.GetObject("lblCurrentBytes.AccessibleName"), String)
		Me.lblCurrentBytes.Anchor = CType(resources.GetObject("lblCurrentBytes.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblCurrentBytes.AutoSize = CType(resources.GetObject("lblCurrentBytes.AutoSize"), Boolean)
		Me.lblCurrentBytes.Dock = CType(resources.GetObject("lblCurrentBytes.Dock"), System.Windows.Forms.DockStyle)
		Me.lblCurrentBytes.Enabled = CType(resources.GetObject("lblCurrentBytes.Enabled"), Boolean)
		Me.lblCurrentBytes.Font = CType(resources.GetObject("lblCurrentBytes.Font"), System.Drawing.Font)
		Me.lblCurrentBytes.Image = CType(resources.GetObject("lblCurrentBytes.Image"), System.Drawing.Image)
		Me.lblCurrentBytes.ImageAlign = CType(resources.GetObject("lblCurrentBytes.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblCurrentBytes.ImageIndex = CType(resources.GetObject("lblCurrentBytes.ImageIndex"), Integer)
		Me.lblCurrentBytes.ImeMode = CType(resources.GetObject("lblCurrentBytes.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblCurrentBytes.Location = CType(resources.GetObject("lblCurrentBytes.Location"), System.Drawing.Point)
		Me.lblCurrentBytes.Name = "lblCurrentBytes"
		Me.lblCurrentBytes.RightToLeft = CType(resources.GetObject("lblCurrentBytes.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblCurrentBytes.Size = CType(resources.GetObject("lblCurrentBytes.Size"), System.Drawing.Size)
		Me.lblCurrentBytes.TabIndex = CType(resources.GetObject("lblCurrentBytes.TabIndex"), Integer)
		Me.lblCurrentBytes.Text = resources.GetString("lblCurrentBytes.Text")
		Me.lblCurrentBytes.TextAlign = CType(resources.GetObject("lblCurrentBytes.TextAlign"), System.Drawing.ContentAlignment)
		Me.lblCurrentBytes.Visible = CType(resources.GetObject("lblCurrentBytes.Visible"), Boolean)
		'
		'pbCurrent
		'
		Me.pbCurrent.AccessibleDescription = CType(resources.GetObject("pbCurrent.AccessibleDescription"), String)
		Me.pbCurrent.AccessibleName = CType(resources.GetObject("pbCurrent.AccessibleName"), String)
		Me.pbCurrent.Anchor = CType(resources.GetObject("pbCurrent.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.pbCurrent.BackgroundImage = CType(resources.GetObject("pbCurrent.BackgroundImage"), System.Drawing.Image)
		Me.pbCurrent.Dock = CType(resources.GetObject("pbCurrent.Dock"), System.Windows.Forms.DockStyle)
		Me.pbCurrent.Enabled = CType(resources.GetObject("pbCurrent.Enabled"), Boolean)
		Me.pbCurrent.Font = CType(resources.GetObject("pbCurrent.Font"), System.Drawing.Font)
		Me.pbCurrent.ImeMode = CType(resources.GetObject("pbCurrent.ImeMode"), System.Windows.Forms.ImeMode)
		Me.pbCurrent.Location = CType(resources.GetObject("pbCurrent.Location"), System.Drawing.Point)
		Me.pbCurrent.Name = "pbCurrent"
		Me.pbCurrent.RightToLeft = CType(resources.GetObject("pbCurrent.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.pbCurrent.Size = CType(resources.GetObject("pbCurrent.Size"), System.Drawing.Size)
		Me.pbCurrent.TabIndex = CType(resources.GetObject("pbCurrent.TabIndex"), Integer)
		Me.pbCurrent.Text = resources.GetString("pbCurrent.Text")
		Me.pbCurrent.Value = 25
		Me.pbCurrent.Visible = CType(resources.GetObject("pbCurrent.Visible"), Boolean)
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
		'GroupBox2
		'
		Me.GroupBox2.AccessibleDescription = CType(resources.GetObject("GroupBox2.AccessibleDescription"), String)
		Me.GroupBox2.AccessibleName = CType(resources.GetObject("GroupBox2.AccessibleName"), String)
		Me.GroupBox2.Anchor = CType(resources.GetObject("GroupBox2.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBox2.BackgroundImage = CType(resources.GetObject("GroupBox2.BackgroundImage"), System.Drawing.Image)
		Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblAllFiles, Me.Label9, Me.lblAllTime, Me.lblAllBytes, Me.pbAll, Me.Label3, Me.Label4})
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
		'lblAllFiles
		'
		Me.lblAllFiles.AccessibleDescription = CType(resources.GetObject("lblAllFiles.AccessibleDescription"), String)
		Me.lblAllFiles.AccessibleName = CType(resources.GetObject("lblAllFiles.AccessibleName"), String)
		Me.lblAllFiles.Anchor = CType(resources.GetObject("lblAllFiles.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblAllFiles.AutoSize = CType(resources.GetObject("lblAllFiles.AutoSize"), Boolean)
		Me.lblAllFiles.Dock = CType(resources.GetObject("lblAllFiles.Dock"), System.Windows.Forms.DockStyle)
		Me.lblAllFiles.Enabled = CType(resources.GetObject("lblAllFiles.Enabled"), Boolean)
		Me.lblAllFiles.Font = CType(resources.GetObject("lblAllFiles.Font"), System.Drawing.Font)
		Me.lblAllFiles.Image = CType(resources.GetObject("lblAllFiles.Image"), System.Drawing.Image)
		Me.lblAllFiles.ImageAlign = CType(resources.GetObject("lblAllFiles.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblAllFiles.ImageIndex = CType(resources.GetObject("lblAllFiles.ImageIndex"), Integer)
		Me.lblAllFiles.ImeMode = CType(resources.GetObject("lblAllFiles.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblAllFiles.Location = CType(resources.GetObject("lblAllFiles.Location"), System.Drawing.Point)
		Me.lblAllFiles.Name = "lblAllFiles"
		Me.lblAllFiles.RightToLeft = CType(resources.GetObject("lblAllFiles.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblAllFiles.Size = CType(resources.GetObject("lblAllFiles.Size"), System.Drawing.Size)
		Me.lblAllFiles.TabIndex = CType(resources.GetObject("lblAllFiles.TabIndex"), Integer)
		Me.lblAllFiles.Text = resources.GetString("lblAllFiles.Text")
		Me.lblAllFiles.TextAlign = CType(resources.GetObject("lblAllFiles.TextAlign"), System.Drawing.ContentAlignment)
		Me.lblAllFiles.Visible = CType(resources.GetObject("lblAllFiles.Visible"), Boolean)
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
		'lblAllTime
		'
		Me.lblAllTime.AccessibleDescription = CType(resources.GetObject("lblAllTime.AccessibleDescription"), String)
		Me.lblAllTime.AccessibleName = CType(resources.GetObject("lblAllTime.AccessibleName"), String)
		Me.lblAllTime.Anchor = CType(resources.GetObject("lblAllTime.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblAllTime.AutoSize = CType(resources.GetObject("lblAllTime.AutoSize"), Boolean)
		Me.lblAllTime.Dock = CType(resources.GetObject("lblAllTime.Dock"), System.Windows.Forms.DockStyle)
		Me.lblAllTime.Enabled = CType(resources.GetObject("lblAllTime.Enabled"), Boolean)
		Me.lblAllTime.Font = CType(resources.GetObject("lblAllTime.Font"), System.Drawing.Font)
		Me.lblAllTime.Image = CType(resources.GetObject("lblAllTime.Image"), System.Drawing.Image)
		Me.lblAllTime.ImageAlign = CType(resources.GetObject("lblAllTime.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblAllTime.ImageIndex = CType(resources.GetObject("lblAllTime.ImageIndex"), Integer)
		Me.lblAllTime.ImeMode = CType(resources.GetObject("lblAllTime.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblAllTime.Location = CType(resources.GetObject("lblAllTime.Location"), System.Drawing.Point)
		Me.lblAllTime.Name = "lblAllTime"
		Me.lblAllTime.RightToLeft = CType(resources.GetObject("lblAllTime.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblAllTime.Size = CType(resources.GetObject("lblAllTime.Size"), System.Drawing.Size)
		Me.lblAllTime.TabIndex = CType(resources.GetObject("lblAllTime.TabIndex"), Integer)
		Me.lblAllTime.Text = resources.GetString("lblAllTime.Text")
		Me.lblAllTime.TextAlign = CType(resources.GetObject("lblAllTime.TextAlign"), System.Drawing.ContentAlignment)
		Me.lblAllTime.Visible = CType(resources.GetObject("lblAllTime.Visible"), Boolean)
		'
		'lblAllBytes
		'
		Me.lblAllBytes.AccessibleDescription = CType(resources.GetObject("lblAllBytes.AccessibleDescription"), String)
		Me.lblAllBytes.AccessibleName = CType(resources.GetObject("lblAllBytes.AccessibleName"), String)
		Me.lblAllBytes.Anchor = CType(resources.GetObject("lblAllBytes.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblAllBytes.AutoSize = CType(resources.GetObject("lblAllBytes.AutoSize"), Boolean)
		Me.lblAllBytes.Dock = CType(resources.GetObject("lblAllBytes.Dock"), System.Windows.Forms.DockStyle)
		Me.lblAllBytes.Enabled = CType(resources.GetObject("lblAllBytes.Enabled"), Boolean)
		Me.lblAllBytes.Font = CType(resources.GetObject("lblAllBytes.Font"), System.Drawing.Font)
		Me.lblAllBytes.Image = CType(resources.GetObject("lblAllBytes.Image"), System.Drawing.Image)
		Me.lblAllBytes.ImageAlign = CType(resources.GetObject("lblAllBytes.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblAllBytes.ImageIndex = CType(resources.GetObject("lblAllBytes.ImageIndex"), Integer)
		Me.lblAllBytes.ImeMode = CType(resources.GetObject("lblAllBytes.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblAllBytes.Location = CType(resources.GetObject("lblAllBytes.Location"), System.Drawing.Point)
		Me.lblAllBytes.Name = "lblAllBytes"
		Me.lblAllBytes.RightToLeft = CType(resources.GetObject("lblAllBytes.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblAllBytes.Size = CType(resources.GetObject("lblAllBytes.Size"), System.Drawing.Size)
		Me.lblAllBytes.TabIndex = CType(resources.GetObject("lblAllBytes.TabIndex"), Integer)
		Me.lblAllBytes.Text = resources.GetString("lblAllBytes.Text")
		Me.lblAllBytes.TextAlign = CType(resources.GetObject("lblAllBytes.TextAlign"), System.Drawing.ContentAlignment)
		Me.lblAllBytes.Visible = CType(resources.GetObject("lblAllBytes.Visible"), Boolean)
		'
		'pbAll
		'
		Me.pbAll.AccessibleDescription = CType(resources.GetObject("pbAll.AccessibleDescription"), String)
		Me.pbAll.AccessibleName = CType(resources.GetObject("pbAll.AccessibleName"), String)
		Me.pbAll.Anchor = CType(resources.GetObject("pbAll.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.pbAll.BackgroundImage = CType(resources.GetObject("pbAll.BackgroundImage"), System.Drawing.Image)
		Me.pbAll.Dock = CType(resources.GetObject("pbAll.Dock"), System.Windows.Forms.DockStyle)
		Me.pbAll.Enabled = CType(resources.GetObject("pbAll.Enabled"), Boolean)
		Me.pbAll.Font = CType(resources.GetObject("pbAll.Font"), System.Drawing.Font)
		Me.pbAll.ImeMode = CType(resources.GetObject("pbAll.ImeMode"), System.Windows.Forms.ImeMode)
		Me.pbAll.Location = CType(resources.GetObject("pbAll.Location"), System.Drawing.Point)
		Me.pbAll.Name = "pbAll"
		Me.pbAll.RightToLeft = CType(resources.GetObject("pbAll.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.pbAll.Size = CType(resources.GetObject("pbAll.Size"), System.Drawing.Size)
		Me.pbAll.TabIndex = CType(resources.GetObject("pbAll.TabIndex"), Integer)
		Me.pbAll.Text = resources.GetString("pbAll.Text")
		Me.pbAll.Value = 75
		Me.pbAll.Visible = CType(resources.GetObject("pbAll.Visible"), Boolean)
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
		'butAbort
		'
		Me.butAbort.AccessibleDescription = CType(resources.GetObject("butAbort.AccessibleDescription"), String)
		Me.butAbort.AccessibleName = CType(resources.GetObject("butAbort.AccessibleName"), String)
		Me.butAbort.Anchor = CType(resources.GetObject("butAbort.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.butAbort.BackgroundImage = CType(resources.GetObject("butAbort.BackgroundImage"), System.Drawing.Image)
		Me.butAbort.Dock = CType(resources.GetObject("butAbort.Dock"), System.Windows.Forms.DockStyle)
		Me.butAbort.Enabled = CType(resources.GetObject("butAbort.Enabled"), Boolean)
		Me.butAbort.FlatStyle = CType(resources.GetObject("butAbort.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.butAbort.Font = CType(resources.GetObject("butAbort.Font"), System.Drawing.Font)
		Me.butAbort.Image = CType(resources.GetObject("butAbort.Image"), System.Drawing.Image)
		Me.butAbort.ImageAlign = CType(resources.GetObject("butAbort.ImageAlign"), System.Drawing.ContentAlignment)
		Me.butAbort.ImageIndex = CType(resources.GetObject("butAbort.ImageIndex"), Integer)
		Me.butAbort.ImeMode = CType(resources.GetObject("butAbort.ImeMode"), System.Windows.Forms.ImeMode)
		Me.butAbort.Location = CType(resources.GetObject("butAbort.Location"), System.Drawing.Point)
		Me.butAbort.Name = "butAbort"
		Me.butAbort.RightToLeft = CType(resources.GetObject("butAbort.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.butAbort.Size = CType(resources.GetObject("butAbort.Size"), System.Drawing.Size)
		Me.butAbort.TabIndex = CType(resources.GetObject("butAbort.TabIndex"), Integer)
		Me.butAbort.Text = resources.GetString("butAbort.Text")
		Me.butAbort.TextAlign = CType(resources.GetObject("butAbort.TextAlign"), System.Drawing.ContentAlignment)
		Me.butAbort.Visible = CType(resources.GetObject("butAbort.Visible"), Boolean)
		'
		'GroupBox3
		'
		Me.GroupBox3.AccessibleDescription = CType(resources.GetObject("GroupBox3.AccessibleDescription"), String)
		Me.GroupBox3.AccessibleName = CType(resources.GetObject("GroupBox3.AccessibleName"), String)
		Me.GroupBox3.Anchor = CType(resources.GetObject("GroupBox3.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.GroupBox3.BackgroundImage = CType(resources.GetObject("GroupBox3.BackgroundImage"), System.Drawing.Image)
		Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblAvgSpeed, Me.lblCurrentSpeed, Me.Label7, Me.Label6})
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
		'lblAvgSpeed
		'
		Me.lblAvgSpeed.AccessibleDescription = CType(resources.GetObject("lblAvgSpeed.AccessibleDescription"), String)
		Me.lblAvgSpeed.AccessibleName = CType(resources.GetObject("lblAvgSpeed.AccessibleName"), String)
		Me.lblAvgSpeed.Anchor = CType(resources.GetObject("lblAvgSpeed.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblAvgSpeed.AutoSize = CType(resources.GetObject("lblAvgSpeed.AutoSize"), Boolean)
		Me.lblAvgSpeed.Dock = CType(resources.GetObject("lblAvgSpeed.Dock"), System.Windows.Forms.DockStyle)
		Me.lblAvgSpeed.Enabled = CType(resources.GetObject("lblAvgSpeed.Enabled"), Boolean)
		Me.lblAvgSpeed.Font = CType(resources.GetObject("lblAvgSpeed.Font"), System.Drawing.Font)
		Me.lblAvgSpeed.Image = CType(resources.GetObject("lblAvgSpeed.Image"), System.Drawing.Image)
		Me.lblAvgSpeed.ImageAlign = CType(resources.GetObject("lblAvgSpeed.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblAvgSpeed.ImageIndex = CType(resources.GetObject("lblAvgSpeed.ImageIndex"), Integer)
		Me.lblAvgSpeed.ImeMode = CType(resources.GetObject("lblAvgSpeed.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblAvgSpeed.Location = CType(resources.GetObject("lblAvgSpeed.Location"), System.Drawing.Point)
		Me.lblAvgSpeed.Name = "lblAvgSpeed"
		Me.lblAvgSpeed.RightToLeft = CType(resources.GetObject("lblAvgSpeed.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblAvgSpeed.Size = CType(resources.GetObject("lblAvgSpeed.Size"), System.Drawing.Size)
		Me.lblAvgSpeed.TabIndex = CType(resources.GetObject("lblAvgSpeed.TabIndex"), Integer)
		Me.lblAvgSpeed.Text = resources.GetString("lblAvgSpeed.Text")
		Me.lblAvgSpeed.TextAlign = CType(resources.GetObject("lblAvgSpeed.TextAlign"), System.Drawing.ContentAlignment)
		Me.lblAvgSpeed.Visible = CType(resources.GetObject("lblAvgSpeed.Visible"), Boolean)
		'
		'lblCurrentSpeed
		'
		Me.lblCurrentSpeed.AccessibleDescription = CType(resources.GetObject("lblCurrentSpeed.AccessibleDescription"), String)
		Me.lblCurrentSpeed.AccessibleName = CType(resources.GetObject("lblCurrentSpeed.AccessibleName"), String)
		Me.lblCurrentSpeed.Anchor = CType(resources.GetObject("lblCurrentSpeed.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lblCurrentSpeed.AutoSize = CType(resources.GetObject("lblCurrentSpeed.AutoSize"), Boolean)
		Me.lblCurrentSpeed.Dock = CType(resources.GetObject("lblCurrentSpeed.Dock"), System.Windows.Forms.DockStyle)
		Me.lblCurrentSpeed.Enabled = CType(resources.GetObject("lblCurrentSpeed.Enabled"), Boolean)
		Me.lblCurrentSpeed.Font = CType(resources.GetObject("lblCurrentSpeed.Font"), System.Drawing.Font)
		Me.lblCurrentSpeed.Image = CType(resources.GetObject("lblCurrentSpeed.Image"), System.Drawing.Image)
		Me.lblCurrentSpeed.ImageAlign = CType(resources.GetObject("lblCurrentSpeed.ImageAlign"), System.Drawing.ContentAlignment)
		Me.lblCurrentSpeed.ImageIndex = CType(resources.GetObject("lblCurrentSpeed.ImageIndex"), Integer)
		Me.lblCurrentSpeed.ImeMode = CType(resources.GetObject("lblCurrentSpeed.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lblCurrentSpeed.Location = CType(resources.GetObject("lblCurrentSpeed.Location"), System.Drawing.Point)
		Me.lblCurrentSpeed.Name = "lblCurrentSpeed"
		Me.lblCurrentSpeed.RightToLeft = CType(resources.GetObject("lblCurrentSpeed.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lblCurrentSpeed.Size = CType(resources.GetObject("lblCurrentSpeed.Size"), System.Drawing.Size)
		Me.lblCurrentSpeed.TabIndex = CType(resources.GetObject("lblCurrentSpeed.TabIndex"), Integer)
		Me.lblCurrentSpeed.Text = resources.GetString("lblCurrentSpeed.Text")
		Me.lblCurrentSpeed.TextAlign = CType(resources.GetObject("lblCurrentSpeed.TextAlign"), System.Drawing.ContentAlignment)
		Me.lblCurrentSpeed.Visible = CType(resources.GetObject("lblCurrentSpeed.Visible"), Boolean)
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
		'chkCloseWhenDone
		'
		Me.chkCloseWhenDone.AccessibleDescription = CType(resources.GetObject("chkCloseWhenDone.AccessibleDescription"), String)
		Me.chkCloseWhenDone.AccessibleName = CType(resources.GetObject("chkCloseWhenDone.AccessibleName"), String)
		Me.chkCloseWhenDone.Anchor = CType(resources.GetObject("chkCloseWhenDone.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.chkCloseWhenDone.Appearance = CType(resources.GetObject("chkCloseWhenDone.Appearance"), System.Windows.Forms.Appearance)
		Me.chkCloseWhenDone.BackgroundImage = CType(resources.GetObject("chkCloseWhenDone.BackgroundImage"), System.Drawing.Image)
		Me.chkCloseWhenDone.CheckAlign = CType(resources.GetObject("chkCloseWhenDone.CheckAlign"), System.Drawing.ContentAlignment)
		Me.chkCloseWhenDone.Dock = CType(resources.GetObject("chkCloseWhenDone.Dock"), System.Windows.Forms.DockStyle)
		Me.chkCloseWhenDone.Enabled = CType(resources.GetObject("chkCloseWhenDone.Enabled"), Boolean)
		Me.chkCloseWhenDone.FlatStyle = CType(resources.GetObject("chkCloseWhenDone.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.chkCloseWhenDone.Font = CType(resources.GetObject("chkCloseWhenDone.Font"), System.Drawing.Font)
		Me.chkCloseWhenDone.Image = CType(resources.GetObject("chkCloseWhenDone.Image"), System.Drawing.Image)
		Me.chkCloseWhenDone.ImageAlign = CType(resources.GetObject("chkCloseWhenDone.ImageAlign"), System.Drawing.ContentAlignment)
		Me.chkCloseWhenDone.ImageIndex = CType(resources.GetObject("chkCloseWhenDone.ImageIndex"), Integer)
		Me.chkCloseWhenDone.ImeMode = CType(resources.GetObject("chkCloseWhenDone.ImeMode"), System.Windows.Forms.ImeMode)
		Me.chkCloseWhenDone.Location = CType(resources.GetObject("chkCloseWhenDone.Location"), System.Drawing.Point)
		Me.chkCloseWhenDone.Name = "chkCloseWhenDone"
		Me.chkCloseWhenDone.RightToLeft = CType(resources.GetObject("chkCloseWhenDone.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.chkCloseWhenDone.Size = CType(resources.GetObject("chkCloseWhenDone.Size"), System.Drawing.Size)
		Me.chkCloseWhenDone.TabIndex = CType(resources.GetObject("chkCloseWhenDone.TabIndex"), Integer)
		Me.chkCloseWhenDone.Text = resources.GetString("chkCloseWhenDone.Text")
		Me.chkCloseWhenDone.TextAlign = CType(resources.GetObject("chkCloseWhenDone.TextAlign"), System.Drawing.ContentAlignment)
		Me.chkCloseWhenDone.Visible = CType(resources.GetObject("chkCloseWhenDone.Visible"), Boolean)
		'
		'ButClose
		'
		Me.ButClose.AccessibleDescription = CType(resources.GetObject("ButClose.AccessibleDescription"), String)
		Me.ButClose.AccessibleName = CType(resources.GetObject("ButClose.AccessibleName"), String)
		Me.ButClose.Anchor = CType(resources.GetObject("ButClose.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.ButClose.BackgroundImage = CType(resources.GetObject("ButClose.BackgroundImage"), System.Drawing.Image)
		Me.ButClose.Dock = CType(resources.GetObject("ButClose.Dock"), System.Windows.Forms.DockStyle)
		Me.ButClose.Enabled = CType(resources.GetObject("ButClose.Enabled"), Boolean)
		Me.ButClose.FlatStyle = CType(resources.GetObject("ButClose.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.ButClose.Font = CType(resources.GetObject("ButClose.Font"), System.Drawing.Font)
		Me.ButClose.Image = CType(resources.GetObject("ButClose.Image"), System.Drawing.Image)
		Me.ButClose.ImageAlign = CType(resources.GetObject("ButClose.ImageAlign"), System.Drawing.ContentAlignment)
		Me.ButClose.ImageIndex = CType(resources.GetObject("ButClose.ImageIndex"), Integer)
		Me.ButClose.ImeMode = CType(resources.GetObject("ButClose.ImeMode"), System.Windows.Forms.ImeMode)
		Me.ButClose.Location = CType(resources.GetObject("ButClose.Location"), System.Drawing.Point)
		Me.ButClose.Name = "ButClose"
		Me.ButClose.RightToLeft = CType(resources.GetObject("ButClose.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.ButClose.Size = CType(resources.GetObject("ButClose.Size"), System.Drawing.Size)
		Me.ButClose.TabIndex = CType(resources.GetObject("ButClose.TabIndex"), Integer)
		Me.ButClose.TabStop = False
		Me.ButClose.Text = resources.GetString("ButClose.Text")
		Me.ButClose.TextAlign = CType(resources.GetObject("ButClose.TextAlign"), System.Drawing.ContentAlignment)
		Me.ButClose.Visible = CType(resources.GetObject("ButClose.Visible"), Boolean)
		'
		'FormProgress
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
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkCloseWhenDone, Me.GroupBox3, Me.GroupBox2, Me.GroupBox1, Me.butAbort, Me.ButClose})
		Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
		Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
		Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
		Me.MaximizeBox = False
		Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
		Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
		Me.Name = "FormProgress"
		Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
		Me.Text = resources.GetString("$this.Text")
		Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
		Me.GroupBox1.ResumeLayout(False)
		Me.GroupBox2.ResumeLayout(False)
		Me.GroupBox3.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub

End Class
