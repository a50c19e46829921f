<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormTransferLog
#Region "Windows Form Designer generated code "
	'Form overrides dispose to clean up the component list.
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormTransferLog))
		Me.lvwLog = New System.Windows.Forms.ListView
		Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
		Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
		Me.Panel1 = New System.Windows.Forms.Panel
		Me.Label1 = New System.Windows.Forms.Label
		Me.Panel3 = New System.Windows.Forms.Panel
		Me.ButHelp = New System.Windows.Forms.Button
		Me.butClose = New System.Windows.Forms.Button
		Me.butRetryAll = New System.Windows.Forms.Button
		Me.butRetrySelected = New System.Windows.Forms.Button
		Me.Panel2 = New System.Windows.Forms.Panel
		Me.Panel1.SuspendLayout()
		Me.Panel3.SuspendLayout()
		Me.Panel2.SuspendLayout()
		Me.SuspendLayout()
		'
		'lvwLog
		'
		Me.lvwLog.AccessibleDescription = CType(resources.GetObject("lvwLog.AccessibleDescription"), String)
		Me.lvwLog.AccessibleName = CType(resources.GetObject("lvwLog.AccessibleName"), String)
		Me.lvwLog.Alignment = CType(resources.GetObject("lvwLog.Alignment"), System.Windows.Forms.ListViewAlignment)
		Me.lvwLog.Anchor = CType(resources.GetObject("lvwLog.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.lvwLog.BackgroundImage = CType(resources.GetObject("lvwLog.BackgroundImage"), System.Drawing.Image)
		Me.lvwLog.CausesValidation = False
		Me.lvwLog.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2})
		Me.lvwLog.Dock = CType(resources.GetObject("lvwLog.Dock"), System.Windows.Forms.DockStyle)
		Me.lvwLog.Enabled = CType(resources.GetObject("lvwLog.Enabled"), Boolean)
		Me.lvwLog.Font = CType(resources.GetObject("lvwLog.Font"), System.Drawing.Font)
		Me.lvwLog.FullRowSelect = True
		Me.lvwLog.HideSelection = False
		Me.lvwLog.ImeMode = CType(resources.GetObject("lvwLog.ImeMode"), System.Windows.Forms.ImeMode)
		Me.lvwLog.LabelWrap = CType(resources.GetObject("lvwLog.LabelWrap"), Boolean)
		Me.lvwLog.Location = CType(resources.GetObject("lvwLog.Location"), System.Drawing.Point)
		Me.lvwLog.Name = "lvwLog"
		Me.lvwLog.RightToLeft = CType(resources.GetObject("lvwLog.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.lvwLog.Size = CType(resources.GetObject("lvwLog.Size"), System.Drawing.Size)
		Me.lvwLog.TabIndex = CType(resources.GetObject("lvwLog.TabIndex"), Integer)
		Me.lvwLog.Text = resources.GetString("lvwLog.Text")
		Me.lvwLog.View = System.Windows.Forms.View.Details
		Me.lvwLog.Visible = CType(resources.GetObject("lvwLog.Visible"), Boolean)
		'
		'ColumnHeader1
		'
		Me.ColumnHeader1.Text = resources.GetString("ColumnHeader1.Text")
		Me.ColumnHeader1.TextAlign = CType(resources.GetObject("ColumnHeader1.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.ColumnHeader1.Width = CType(resources.GetObject("ColumnHeader1.Width"), Integer)
		'
		'ColumnHeader2
		'
		Me.ColumnHeader2.Text = resources.GetString("ColumnHeader2.Text")
		Me.ColumnHeader2.TextAlign = CType(resources.GetObject("ColumnHeader2.TextAlign"), System.Windows.Forms.HorizontalAlignment)
		Me.ColumnHeader2.Width = CType(resources.GetObject("ColumnHeader2.Width"), Integer)
		'
		'Panel1
		'
		Me.Panel1.AccessibleDescription = CType(resources.GetObject("Panel1.AccessibleDescription"), String)
		Me.Panel1.AccessibleName = CType(resources.GetObject("Panel1.AccessibleName"), String)
		Me.Panel1.Anchor = CType(resources.GetObject("Panel1.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Panel1.AutoScroll = CType(resources.GetObject("Panel1.AutoScroll"), Boolean)
		Me.Panel1.AutoScrollMargin = CType(resources.GetObject("Panel1.AutoScrollMargin"), System.Drawing.Size)
		Me.Panel1.AutoScrollMinSize = CType(resources.GetObject("Panel1.AutoScrollMinSize"), System.Drawing.Size)
		Me.Panel1.BackgroundImage = CType(resources.GetObject("Panel1.BackgroundImage"), System.Drawing.Image)
		Me.Panel1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1})
		Me.Panel1.Dock = CType(resources.GetObject("Panel1.Dock"), System.Windows.Forms.DockStyle)
		Me.Panel1.Enabled = CType(resources.GetObject("Panel1.Enabled"), Boolean)
		Me.Panel1.Font = CType(resources.GetObject("Panel1.Font"), System.Drawing.Font)
		Me.Panel1.ImeMode = CType(resources.GetObject("Panel1.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Panel1.Location = CType(resources.GetObject("Panel1.Location"), System.Drawing.Point)
		Me.Panel1.Name = "Panel1"
		Me.Panel1.RightToLeft = CType(resources.GetObject("Panel1.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Panel1.Size = CType(resources.GetObject("Panel1.Size"), System.Drawing.Size)
		Me.Panel1.TabIndex = CType(resources.GetObject("Panel1.TabIndex"), Integer)
		Me.Panel1.Text = resources.GetString("Panel1.Text")
		Me.Panel1.Visible = CType(resources.GetObject("Panel1.Visible"), Boolean)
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
		'Panel3
		'
		Me.Panel3.AccessibleDescription = CType(resources.GetObject("Panel3.AccessibleDescription"), String)
		Me.Panel3.AccessibleName = CType(resources.GetObject("Panel3.AccessibleName"), String)
		Me.Panel3.Anchor = CType(resources.GetObject("Panel3.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Panel3.AutoScroll = CType(resources.GetObject("Panel3.AutoScroll"), Boolean)
		Me.Panel3.AutoScrollMargin = CType(resources.GetObject("Panel3.AutoScrollMargin"), System.Drawing.Size)
		Me.Panel3.AutoScrollMinSize = CType(resources.GetObject("Panel3.AutoScrollMinSize"), System.Drawing.Size)
		Me.Panel3.BackgroundImage = CType(resources.GetObject("Panel3.BackgroundImage"), System.Drawing.Image)
		Me.Panel3.Controls.AddRange(New System.Windows.Forms.Control() {Me.ButHelp, Me.butClose, Me.butRetryAll, Me.butRetrySelected})
		Me.Panel3.Dock = CType(resources.GetObject("Panel3.Dock"), System.Windows.Forms.DockStyle)
		Me.Panel3.Enabled = CType(resources.GetObject("Panel3.Enabled"), Boolean)
		Me.Panel3.Font = CType(resources.GetObject("Panel3.Font"), System.Drawing.Font)
		Me.Panel3.ImeMode = CType(resources.GetObject("Panel3.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Panel3.Location = CType(resources.GetObject("Panel3.Location"), System.Drawing.Point)
		Me.Panel3.Name = "Panel3"
		Me.Panel3.RightToLeft = CType(resources.GetObject("Panel3.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Panel3.Size = CType(resources.GetObject("Panel3.Size"), System.Drawing.Size)
		Me.Panel3.TabIndex = CType(resources.GetObject("Panel3.TabIndex"), Integer)
		Me.Panel3.Text = resources.GetString("Panel3.Text")
		Me.Panel3.Visible = CType(resources.GetObject("Panel3.Visible"), Boolean)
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
		'butClose
		'
		Me.butClose.AccessibleDescription = CType(resources.GetObject("butClose.AccessibleDescription"), String)
		Me.butClose.AccessibleName = CType(resources.GetObject("butClose.AccessibleName"), String)
		Me.butClose.Anchor = CType(resources.GetObject("butClose.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.butClose.BackgroundImage = CType(resources.GetObject("butClose.BackgroundImage"), System.Drawing.Image)
		Me.butClose.Dock = CType(resources.GetObject("butClose.Dock"), System.Windows.Forms.DockStyle)
		Me.butClose.Enabled = CType(resources.GetObject("butClose.Enabled"), Boolean)
		Me.butClose.FlatStyle = CType(resources.GetObject("butClose.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.butClose.Font = CType(resources.GetObject("butClose.Font"), System.Drawing.Font)
		Me.butClose.Image = CType(resources.GetObject("butClose.Image"), System.Drawing.Image)
		Me.butClose.ImageAlign = CType(resources.GetObject("butClose.ImageAlign"), System.Drawing.ContentAlignment)
		Me.butClose.ImageIndex = CType(resources.GetObject("butClose.ImageIndex"), Integer)
		Me.butClose.ImeMode = CType(resources.GetObject("butClose.ImeMode"), System.Windows.Forms.ImeMode)
		Me.butClose.Location = CType(resources.GetObject("butClose.Location"), System.Drawing.Point)
		Me.butClose.Name = "butClose"
		Me.butClose.RightToLeft = CType(resources.GetObject("butClose.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.butClose.Size = CType(resources.GetObject("butClose.Size"), System.Drawing.Size)
		Me.butClose.TabIndex = CType(resources.GetObject("butClose.TabIndex"), Integer)
		Me.butClose.Text = resources.GetString("butClose.Text")
		Me.butClose.TextAlign = CType(resources.GetObject("butClose.TextAlign"), System.Drawing.ContentAlignment)
		Me.butClose.Visible = CType(resources.GetObject("butClose.Visible"), Boolean)
		'
		'butRetryAll
		'
		Me.butRetryAll.AccessibleDescription = CType(resources.GetObject("butRetryAll.AccessibleDescription"), String)
		Me.butRetryAll.AccessibleName = CType(resources.GetObject("butRetryAll.AccessibleName"), String)
		Me.butRetryAll.Anchor = CType(resources.GetObject("butRetryAll.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.butRetryAll.BackgroundImage = CType(resources.GetObject("butRetryAll.BackgroundImage"), System.Drawing.Image)
		Me.butRetryAll.Dock = CType(resources.GetObject("butRetryAll.Dock"), System.Windows.Forms.DockStyle)
		Me.butRetryAll.Enabled = CType(resources.GetObject("butRetryAll.Enabled"), Boolean)
		Me.butRetryAll.FlatStyle = CType(resources.GetObject("butRetryAll.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.butRetryAll.Font = CType(resources.GetObject("butRetryAll.Font"), System.Drawing.Font)
		Me.butRetryAll.Image = CType(resources.GetObject("butRetryAll.Image"), System.Drawing.Image)
		Me.butRetryAll.ImageAlign = CType(resources.GetObject("butRetryAll.ImageAlign"), System.Drawing.ContentAlignment)
		Me.butRetryAll.ImageIndex = CType(resources.GetObject("butRetryAll.ImageIndex"), Integer)
		Me.butRetryAll.ImeMode = CType(resources.GetObject("butRetryAll.ImeMode"), System.Windows.Forms.ImeMode)
		Me.butRetryAll.Location = CType(resources.GetObject("butRetryAll.Location"), System.Drawing.Point)
		Me.butRetryAll.Name = "butRetryAll"
		Me.butRetryAll.RightToLeft = CType(resources.GetObject("butRetryAll.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.butRetryAll.Size = CType(resources.GetObject("butRetryAll.Size"), System.Drawing.Size)
		Me.butRetryAll.TabIndex = CType(resources.GetObject("butRetryAll.TabIndex"), Integer)
		Me.butRetryAll.Text = resources.GetString("butRetryAll.Text")
		Me.butRetryAll.TextAlign = CType(resources.GetObject("butRetryAll.TextAlign"), System.Drawing.ContentAlignment)
		Me.butRetryAll.Visible = CType(resources.GetObject("butRetryAll.Visible"), Boolean)
		'
		'butRetrySelected
		'
		Me.butRetrySelected.AccessibleDescription = CType(resources.GetObject("butRetrySelected.AccessibleDescription"), String)
		Me.butRetrySelected.AccessibleName = CType(resources.GetObject("butRetrySelected.AccessibleName"), String)
		Me.butRetrySelected.Anchor = CType(resources.GetObject("butRetrySelected.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.butRetrySelected.BackgroundImage = CType(resources.GetObject("butRetrySelected.BackgroundImage"), System.Drawing.Image)
		Me.butRetrySelected.Dock = CType(resources.GetObject("butRetrySelected.Dock"), System.Windows.Forms.DockStyle)
		Me.butRetrySelected.Enabled = CType(resources.GetObject("butRetrySelected.Enabled"), Boolean)
		Me.butRetrySelected.FlatStyle = CType(resources.GetObject("butRetrySelected.FlatStyle"), System.Windows.Forms.FlatStyle)
		Me.butRetrySelected.Font = CType(resources.GetObject("butRetrySelected.Font"), System.Drawing.Font)
		Me.butRetrySelected.Image = CType(resources.GetObject("butRetrySelected.Image"), System.Drawing.Image)
		Me.butRetrySelected.ImageAlign = CType(resources.GetObject("butRetrySelected.ImageAlign"), System.Drawing.ContentAlignment)
		Me.butRetrySelected.ImageIndex = CType(resources.GetObject("butRetrySelected.ImageIndex"), Integer)
		Me.butRetrySelected.ImeMode = CType(resources.GetObject("butRetrySelected.ImeMode"), System.Windows.Forms.ImeMode)
		Me.butRetrySelected.Location = CType(resources.GetObject("butRetrySelected.Location"), System.Drawing.Point)
		Me.butRetrySelected.Name = "butRetrySelected"
		Me.butRetrySelected.RightToLeft = CType(resources.GetObject("butRetrySelected.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.butRetrySelected.Size = CType(resources.GetObject("butRetrySelected.Size"), System.Drawing.Size)
		Me.butRetrySelected.TabIndex = CType(resources.GetObject("butRetrySelected.TabIndex"), Integer)
		Me.butRetrySelected.Text = resources.GetString("butRetrySelected.Text")
		Me.butRetrySelected.TextAlign = CType(resources.GetObject("butRetrySelected.TextAlign"), System.Drawing.ContentAlignment)
		Me.butRetrySelected.Visible = CType(resources.GetObject("butRetrySelected.Visible"), Boolean)
		'
		'Panel2
		'
		Me.Panel2.AccessibleDescription = CType(resources.GetObject("Panel2.AccessibleDescription"), String)
		Me.Panel2.AccessibleName = CType(resources.GetObject("Panel2.AccessibleName"), String)
		Me.Panel2.Anchor = CType(resources.GetObject("Panel2.Anchor"), System.Windows.Forms.AnchorStyles)
		Me.Panel2.AutoScroll = CType(resources.GetObject("Panel2.AutoScroll"), Boolean)
		Me.Panel2.AutoScrollMargin = CType(resources.GetObject("Panel2.AutoScrollMargin"), System.Drawing.Size)
		Me.Panel2.AutoScrollMinSize = CType(resources.GetObject("Panel2.AutoScrollMinSize"), System.Drawing.Size)
		Me.Panel2.BackgroundImage = CType(resources.GetObject("Panel2.BackgroundImage"), System.Drawing.Image)
		Me.Panel2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Panel3})
		Me.Panel2.Dock = CType(resources.GetObject("Panel2.Dock"), System.Windows.Forms.DockStyle)
		Me.Panel2.Enabled = CType(resources.GetObject("Panel2.Enabled"), Boolean)
		Me.Panel2.Font = CType(resources.GetObject("Panel2.Font"), System.Drawing.Font)
		Me.Panel2.ImeMode = CType(resources.GetObject("Panel2.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Panel2.Location = CType(resources.GetObject("Panel2.Location"), System.Drawing.Point)
		Me.Panel2.Name = "Panel2"
		Me.Panel2.RightToLeft = CType(resources.GetObject("Panel2.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.Panel2.Size = CType(resources.GetObject("Panel2.Size"), System.Drawing.Size)
		Me.Panel2.TabIndex = CType(resources.GetObject("Panel2.TabIndex"), Integer)
		Me.Panel2.Text = resources.GetString("Panel2.Text")
		Me.Panel2.Visible = CType(resources.GetObject("Panel2.Visible"), Boolean)
		'
		'FormTransferLog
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
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lvwLog, Me.Panel2, Me.Panel1})
		Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
		Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
		Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
		Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
		Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
		Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
		Me.Name = "FormTransferLog"
		Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
		Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
		Me.Text = resources.GetString("$this.Text")
		Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
		Me.Panel1.ResumeLayout(False)
		Me.Panel3.ResumeLayout(False)
		Me.Panel2.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region
	Friend WithEvents butRetrySelected As System.Windows.Forms.Button
	Friend WithEvents Panel2 As System.Windows.Forms.Panel
	Friend WithEvents butRetryAll As System.Windows.Forms.Button
	Friend WithEvents Panel3 As System.Windows.Forms.Panel
	Friend WithEvents butClose As System.Windows.Forms.Button
	Friend WithEvents Panel1 As System.Windows.Forms.Panel
	Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
	Public WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
	Friend WithEvents lvwLog As System.Windows.Forms.ListView
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents ButHelp As System.Windows.Forms.Button
End Class
