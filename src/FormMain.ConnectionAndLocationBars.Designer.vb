Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeConnectionAndLocationBars()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormMain))
        '
        'butRemoteExecuteXP
        '
        Me.butRemoteExecuteXP.Location = CType(resources.GetObject("butRemoteExecuteXP.Location"), System.Drawing.Point)
        Me.butRemoteExecuteXP.Name = "butRemoteExecuteXP"
        Me.butRemoteExecuteXP.RightToLeft = CType(resources.GetObject("butRemoteExecuteXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butRemoteExecuteXP.Size = CType(resources.GetObject("butRemoteExecuteXP.Size"), System.Drawing.Size)
        Me.butRemoteExecuteXP.SizeMode = CType(resources.GetObject("butRemoteExecuteXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butRemoteExecuteXP.TabIndex = CType(resources.GetObject("butRemoteExecuteXP.TabIndex"), Integer)
        Me.butRemoteExecuteXP.TabStop = False
        Me.butRemoteExecuteXP.Text = resources.GetString("butRemoteExecuteXP.Text")
        Me.ToolTip.SetToolTip(Me.butRemoteExecuteXP, resources.GetString("butRemoteExecuteXP.ToolTip"))
        Me.butRemoteExecuteXP.Visible = CType(resources.GetObject("butRemoteExecuteXP.Visible"), Boolean)
        '
        'butRemoteAbortXP
        '
        Me.butRemoteAbortXP.AccessibleDescription = CType(resources.GetObject("butRemoteAbortXP.AccessibleDescription"), String)
        Me.butRemoteAbortXP.AccessibleName = CType(resources.GetObject("butRemoteAbortXP.AccessibleName"), String)
        Me.butRemoteAbortXP.Anchor = CType(resources.GetObject("butRemoteAbortXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butRemoteAbortXP.BackgroundImage = CType(resources.GetObject("butRemoteAbortXP.BackgroundImage"), System.Drawing.Image)
        Me.butRemoteAbortXP.Dock = CType(resources.GetObject("butRemoteAbortXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butRemoteAbortXP.Enabled = CType(resources.GetObject("butRemoteAbortXP.Enabled"), Boolean)
        Me.butRemoteAbortXP.Font = CType(resources.GetObject("butRemoteAbortXP.Font"), System.Drawing.Font)
        Me.butRemoteAbortXP.Image = CType(resources.GetObject("butRemoteAbortXP.Image"), System.Drawing.Image)
        Me.butRemoteAbortXP.ImageIndex = 14
        Me.butRemoteAbortXP.ImageList = Me.imgToolbars
        Me.butRemoteAbortXP.ImeMode = CType(resources.GetObject("butRemoteAbortXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butRemoteAbortXP.islarge = False
        Me.butRemoteAbortXP.Location = CType(resources.GetObject("butRemoteAbortXP.Location"), System.Drawing.Point)
        Me.butRemoteAbortXP.Name = "butRemoteAbortXP"
        Me.butRemoteAbortXP.RightToLeft = CType(resources.GetObject("butRemoteAbortXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butRemoteAbortXP.Size = CType(resources.GetObject("butRemoteAbortXP.Size"), System.Drawing.Size)
        Me.butRemoteAbortXP.SizeMode = CType(resources.GetObject("butRemoteAbortXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butRemoteAbortXP.TabIndex = CType(resources.GetObject("butRemoteAbortXP.TabIndex"), Integer)
        Me.butRemoteAbortXP.TabStop = False
        Me.butRemoteAbortXP.Text = resources.GetString("butRemoteAbortXP.Text")
        Me.ToolTip.SetToolTip(Me.butRemoteAbortXP, resources.GetString("butRemoteAbortXP.ToolTip"))
        Me.butRemoteAbortXP.Visible = CType(resources.GetObject("butRemoteAbortXP.Visible"), Boolean)
        '
        'panConnectionToolbar
        '
        Me.panConnectionToolbar.AccessibleDescription = CType(resources.GetObject("panConnectionToolbar.AccessibleDescription"), String)
        Me.panConnectionToolbar.AccessibleName = CType(resources.GetObject("panConnectionToolbar.AccessibleName"), String)
        Me.panConnectionToolbar.Anchor = CType(resources.GetObject("panConnectionToolbar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panConnectionToolbar.AutoScroll = CType(resources.GetObject("panConnectionToolbar.AutoScroll"), Boolean)
        Me.panConnectionToolbar.AutoScrollMargin = CType(resources.GetObject("panConnectionToolbar.AutoScrollMargin"), System.Drawing.Size)
        Me.panConnectionToolbar.AutoScrollMinSize = CType(resources.GetObject("panConnectionToolbar.AutoScrollMinSize"), System.Drawing.Size)
        Me.panConnectionToolbar.BackgroundImage = CType(resources.GetObject("panConnectionToolbar.BackgroundImage"), System.Drawing.Image)
        Me.panConnectionToolbar.Controls.AddRange(New System.Windows.Forms.Control() {Me.butConPropertiesXP, Me.butConDeleteXP, Me.butConAddXP, Me.butConConnectXP})
        Me.panConnectionToolbar.Dock = CType(resources.GetObject("panConnectionToolbar.Dock"), System.Windows.Forms.DockStyle)
        Me.panConnectionToolbar.Enabled = CType(resources.GetObject("panConnectionToolbar.Enabled"), Boolean)
        Me.panConnectionToolbar.Font = CType(resources.GetObject("panConnectionToolbar.Font"), System.Drawing.Font)
        Me.panConnectionToolbar.ImeMode = CType(resources.GetObject("panConnectionToolbar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panConnectionToolbar.Location = CType(resources.GetObject("panConnectionToolbar.Location"), System.Drawing.Point)
        Me.panConnectionToolbar.Name = "panConnectionToolbar"
        Me.panConnectionToolbar.RightToLeft = CType(resources.GetObject("panConnectionToolbar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panConnectionToolbar.Size = CType(resources.GetObject("panConnectionToolbar.Size"), System.Drawing.Size)
        Me.panConnectionToolbar.TabIndex = CType(resources.GetObject("panConnectionToolbar.TabIndex"), Integer)
        Me.panConnectionToolbar.Text = resources.GetString("panConnectionToolbar.Text")
        Me.ToolTip.SetToolTip(Me.panConnectionToolbar, resources.GetString("panConnectionToolbar.ToolTip"))
        Me.panConnectionToolbar.Visible = CType(resources.GetObject("panConnectionToolbar.Visible"), Boolean)
        '
        'butConPropertiesXP
        '
        Me.butConPropertiesXP.AccessibleDescription = CType(resources.GetObject("butConPropertiesXP.AccessibleDescription"), String)
        Me.butConPropertiesXP.AccessibleName = CType(resources.GetObject("butConPropertiesXP.AccessibleName"), String)
        Me.butConPropertiesXP.Anchor = CType(resources.GetObject("butConPropertiesXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butConPropertiesXP.BackgroundImage = CType(resources.GetObject("butConPropertiesXP.BackgroundImage"), System.Drawing.Image)
        Me.butConPropertiesXP.Dock = CType(resources.GetObject("butConPropertiesXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butConPropertiesXP.Enabled = CType(resources.GetObject("butConPropertiesXP.Enabled"), Boolean)
        Me.butConPropertiesXP.Font = CType(resources.GetObject("butConPropertiesXP.Font"), System.Drawing.Font)
        Me.butConPropertiesXP.Image = CType(resources.GetObject("butConPropertiesXP.Image"), System.Drawing.Image)
        Me.butConPropertiesXP.ImageIndex = 10
        Me.butConPropertiesXP.ImageList = Me.imgToolbars
        Me.butConPropertiesXP.ImeMode = CType(resources.GetObject("butConPropertiesXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butConPropertiesXP.islarge = False
        Me.butConPropertiesXP.Location = CType(resources.GetObject("butConPropertiesXP.Location"), System.Drawing.Point)
        Me.butConPropertiesXP.Name = "butConPropertiesXP"
        Me.butConPropertiesXP.RightToLeft = CType(resources.GetObject("butConPropertiesXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butConPropertiesXP.Size = CType(resources.GetObject("butConPropertiesXP.Size"), System.Drawing.Size)
        Me.butConPropertiesXP.SizeMode = CType(resources.GetObject("butConPropertiesXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butConPropertiesXP.TabIndex = CType(resources.GetObject("butConPropertiesXP.TabIndex"), Integer)
        Me.butConPropertiesXP.TabStop = False
        Me.butConPropertiesXP.Text = resources.GetString("butConPropertiesXP.Text")
        Me.ToolTip.SetToolTip(Me.butConPropertiesXP, resources.GetString("butConPropertiesXP.ToolTip"))
        Me.butConPropertiesXP.Visible = CType(resources.GetObject("butConPropertiesXP.Visible"), Boolean)
        '
        'butConDeleteXP
        '
        Me.butConDeleteXP.AccessibleDescription = CType(resources.GetObject("butConDeleteXP.AccessibleDescription"), String)
        Me.butConDeleteXP.AccessibleName = CType(resources.GetObject("butConDeleteXP.AccessibleName"), String)
        Me.butConDeleteXP.Anchor = CType(resources.GetObject("butConDeleteXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butConDeleteXP.BackgroundImage = CType(resources.GetObject("butConDeleteXP.BackgroundImage"), System.Drawing.Image)
        Me.butConDeleteXP.Dock = CType(resources.GetObject("butConDeleteXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butConDeleteXP.Enabled = CType(resources.GetObject("butConDeleteXP.Enabled"), Boolean)
        Me.butConDeleteXP.Font = CType(resources.GetObject("butConDeleteXP.Font"), System.Drawing.Font)
        Me.butConDeleteXP.Image = CType(resources.GetObject("butConDeleteXP.Image"), System.Drawing.Image)
        Me.butConDeleteXP.ImageIndex = 7
        Me.butConDeleteXP.ImageList = Me.imgToolbars
        Me.butConDeleteXP.ImeMode = CType(resources.GetObject("butConDeleteXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butConDeleteXP.islarge = False
        Me.butConDeleteXP.Location = CType(resources.GetObject("butConDeleteXP.Location"), System.Drawing.Point)
        Me.butConDeleteXP.Name = "butConDeleteXP"
        Me.butConDeleteXP.RightToLeft = CType(resources.GetObject("butConDeleteXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butConDeleteXP.Size = CType(resources.GetObject("butConDeleteXP.Size"), System.Drawing.Size)
        Me.butConDeleteXP.SizeMode = CType(resources.GetObject("butConDeleteXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butConDeleteXP.TabIndex = CType(resources.GetObject("butConDeleteXP.TabIndex"), Integer)
        Me.butConDeleteXP.TabStop = False
        Me.butConDeleteXP.Text = resources.GetString("butConDeleteXP.Text")
        Me.ToolTip.SetToolTip(Me.butConDeleteXP, resources.GetString("butConDeleteXP.ToolTip"))
        Me.butConDeleteXP.Visible = CType(resources.GetObject("butConDeleteXP.Visible"), Boolean)
        '
        'butConAddXP
        '
        Me.butConAddXP.AccessibleDescription = CType(resources.GetObject("butConAddXP.AccessibleDescription"), String)
        Me.butConAddXP.AccessibleName = CType(resources.GetObject("butConAddXP.AccessibleName"), String)
        Me.butConAddXP.Anchor = CType(resources.GetObject("butConAddXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butConAddXP.BackgroundImage = CType(resources.GetObject("butConAddXP.BackgroundImage"), System.Drawing.Image)
        Me.butConAddXP.Dock = CType(resources.GetObject("butConAddXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butConAddXP.Enabled = CType(resources.GetObject("butConAddXP.Enabled"), Boolean)
        Me.butConAddXP.Font = CType(resources.GetObject("butConAddXP.Font"), System.Drawing.Font)
        Me.butConAddXP.Image = CType(resources.GetObject("butConAddXP.Image"), System.Drawing.Image)
        Me.butConAddXP.ImageIndex = 12
        Me.butConAddXP.ImageList = Me.imgToolbars
        Me.butConAddXP.ImeMode = CType(resources.GetObject("butConAddXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butConAddXP.islarge = False
        Me.butConAddXP.Location = CType(resources.GetObject("butConAddXP.Location"), System.Drawing.Point)
        Me.butConAddXP.Name = "butConAddXP"
        Me.butConAddXP.RightToLeft = CType(resources.GetObject("butConAddXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butConAddXP.Size = CType(resources.GetObject("butConAddXP.Size"), System.Drawing.Size)
        Me.butConAddXP.SizeMode = CType(resources.GetObject("butConAddXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butConAddXP.TabIndex = CType(resources.GetObject("butConAddXP.TabIndex"), Integer)
        Me.butConAddXP.TabStop = False
        Me.butConAddXP.Text = resources.GetString("butConAddXP.Text")
        Me.ToolTip.SetToolTip(Me.butConAddXP, resources.GetString("butConAddXP.ToolTip"))
        Me.butConAddXP.Visible = CType(resources.GetObject("butConAddXP.Visible"), Boolean)
        '
        'butConConnectXP
        '
        Me.butConConnectXP.AccessibleDescription = CType(resources.GetObject("butConConnectXP.AccessibleDescription"), String)
        Me.butConConnectXP.AccessibleName = CType(resources.GetObject("butConConnectXP.AccessibleName"), String)
        Me.butConConnectXP.Anchor = CType(resources.GetObject("butConConnectXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butConConnectXP.BackgroundImage = CType(resources.GetObject("butConConnectXP.BackgroundImage"), System.Drawing.Image)
        Me.butConConnectXP.Dock = CType(resources.GetObject("butConConnectXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butConConnectXP.Enabled = CType(resources.GetObject("butConConnectXP.Enabled"), Boolean)
        Me.butConConnectXP.Font = CType(resources.GetObject("butConConnectXP.Font"), System.Drawing.Font)
        Me.butConConnectXP.Image = CType(resources.GetObject("butConConnectXP.Image"), System.Drawing.Image)
        Me.butConConnectXP.ImageIndex = 1
        Me.butConConnectXP.ImageList = Me.imgToolbars
        Me.butConConnectXP.ImeMode = CType(resources.GetObject("butConConnectXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butConConnectXP.islarge = False
        Me.butConConnectXP.Location = CType(resources.GetObject("butConConnectXP.Location"), System.Drawing.Point)
        Me.butConConnectXP.Name = "butConConnectXP"
        Me.butConConnectXP.RightToLeft = CType(resources.GetObject("butConConnectXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butConConnectXP.Size = CType(resources.GetObject("butConConnectXP.Size"), System.Drawing.Size)
        Me.butConConnectXP.SizeMode = CType(resources.GetObject("butConConnectXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butConConnectXP.TabIndex = CType(resources.GetObject("butConConnectXP.TabIndex"), Integer)
        Me.butConConnectXP.TabStop = False
        Me.butConConnectXP.Text = resources.GetString("butConConnectXP.Text")
        Me.ToolTip.SetToolTip(Me.butConConnectXP, resources.GetString("butConConnectXP.ToolTip"))
        Me.butConConnectXP.Visible = CType(resources.GetObject("butConConnectXP.Visible"), Boolean)
        '
        'ToolTip
        '
        Me.ToolTip.AutomaticDelay = 100
        Me.ToolTip.AutoPopDelay = 5000
        Me.ToolTip.InitialDelay = 100
        Me.ToolTip.ReshowDelay = 20
        '
        'LmSystemCombo1
        '
        Me.LmSystemCombo1.AccessibleDescription = CType(resources.GetObject("LmSystemCombo1.AccessibleDescription"), String)
        Me.LmSystemCombo1.AccessibleName = CType(resources.GetObject("LmSystemCombo1.AccessibleName"), String)
        Me.LmSystemCombo1.Anchor = CType(resources.GetObject("LmSystemCombo1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.LmSystemCombo1.AutoScroll = CType(resources.GetObject("LmSystemCombo1.AutoScroll"), Boolean)
        Me.LmSystemCombo1.AutoScrollMargin = CType(resources.GetObject("LmSystemCombo1.AutoScrollMargin"), System.Drawing.Size)
        Me.LmSystemCombo1.AutoScrollMinSize = CType(resources.GetObject("LmSystemCombo1.AutoScrollMinSize"), System.Drawing.Size)
        Me.LmSystemCombo1.BackgroundImage = CType(resources.GetObject("LmSystemCombo1.BackgroundImage"), System.Drawing.Image)
        Me.LmSystemCombo1.CurrentDir = "<DESKTOP>"
        Me.LmSystemCombo1.Dock = CType(resources.GetObject("LmSystemCombo1.Dock"), System.Windows.Forms.DockStyle)
        Me.LmSystemCombo1.Enabled = CType(resources.GetObject("LmSystemCombo1.Enabled"), Boolean)
        Me.LmSystemCombo1.Font = CType(resources.GetObject("LmSystemCombo1.Font"), System.Drawing.Font)
        Me.LmSystemCombo1.ImeMode = CType(resources.GetObject("LmSystemCombo1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.LmSystemCombo1.Location = CType(resources.GetObject("LmSystemCombo1.Location"), System.Drawing.Point)
        Me.LmSystemCombo1.Name = "LmSystemCombo1"
        Me.LmSystemCombo1.RightToLeft = CType(resources.GetObject("LmSystemCombo1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.LmSystemCombo1.Size = CType(resources.GetObject("LmSystemCombo1.Size"), System.Drawing.Size)
        Me.LmSystemCombo1.TabIndex = CType(resources.GetObject("LmSystemCombo1.TabIndex"), Integer)
        Me.ToolTip.SetToolTip(Me.LmSystemCombo1, resources.GetString("LmSystemCombo1.ToolTip"))
        Me.LmSystemCombo1.Visible = CType(resources.GetObject("LmSystemCombo1.Visible"), Boolean)
        '
        'cboRemoteDir
        '
        Me.cboRemoteDir.AccessibleDescription = CType(resources.GetObject("cboRemoteDir.AccessibleDescription"), String)
        Me.cboRemoteDir.AccessibleName = CType(resources.GetObject("cboRemoteDir.AccessibleName"), String)
        Me.cboRemoteDir.Anchor = CType(resources.GetObject("cboRemoteDir.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.cboRemoteDir.BackgroundImage = CType(resources.GetObject("cboRemoteDir.BackgroundImage"), System.Drawing.Image)
        Me.cboRemoteDir.Dock = CType(resources.GetObject("cboRemoteDir.Dock"), System.Windows.Forms.DockStyle)
        Me.cboRemoteDir.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboRemoteDir.Enabled = CType(resources.GetObject("cboRemoteDir.Enabled"), Boolean)
        Me.cboRemoteDir.Font = CType(resources.GetObject("cboRemoteDir.Font"), System.Drawing.Font)
        Me.cboRemoteDir.ImeMode = CType(resources.GetObject("cboRemoteDir.ImeMode"), System.Windows.Forms.ImeMode)
        Me.cboRemoteDir.IntegralHeight = CType(resources.GetObject("cboRemoteDir.IntegralHeight"), Boolean)
        Me.cboRemoteDir.ItemHeight = CType(resources.GetObject("cboRemoteDir.ItemHeight"), Integer)
        Me.cboRemoteDir.Location = CType(resources.GetObject("cboRemoteDir.Location"), System.Drawing.Point)
        Me.cboRemoteDir.MaxDropDownItems = CType(resources.GetObject("cboRemoteDir.MaxDropDownItems"), Integer)
        Me.cboRemoteDir.MaxLength = CType(resources.GetObject("cboRemoteDir.MaxLength"), Integer)
        Me.cboRemoteDir.Name = "cboRemoteDir"
        Me.cboRemoteDir.RightToLeft = CType(resources.GetObject("cboRemoteDir.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.cboRemoteDir.Size = CType(resources.GetObject("cboRemoteDir.Size"), System.Drawing.Size)
        Me.cboRemoteDir.Sorted = True
        Me.cboRemoteDir.TabIndex = CType(resources.GetObject("cboRemoteDir.TabIndex"), Integer)
        Me.cboRemoteDir.Text = resources.GetString("cboRemoteDir.Text")
        Me.ToolTip.SetToolTip(Me.cboRemoteDir, resources.GetString("cboRemoteDir.ToolTip"))
        Me.cboRemoteDir.Visible = CType(resources.GetObject("cboRemoteDir.Visible"), Boolean)
        '
        'butUpDirXP
        '
        Me.butUpDirXP.AccessibleDescription = CType(resources.GetObject("butUpDirXP.AccessibleDescription"), String)
        Me.butUpDirXP.AccessibleName = CType(resources.GetObject("butUpDirXP.AccessibleName"), String)
        Me.butUpDirXP.Anchor = CType(resources.GetObject("butUpDirXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butUpDirXP.BackgroundImage = CType(resources.GetObject("butUpDirXP.BackgroundImage"), System.Drawing.Image)
        Me.butUpDirXP.Dock = CType(resources.GetObject("butUpDirXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butUpDirXP.Enabled = CType(resources.GetObject("butUpDirXP.Enabled"), Boolean)
        Me.butUpDirXP.Font = CType(resources.GetObject("butUpDirXP.Font"), System.Drawing.Font)
        Me.butUpDirXP.Image = CType(resources.GetObject("butUpDirXP.Image"), System.Drawing.Image)
        Me.butUpDirXP.ImageIndex = 13
        Me.butUpDirXP.ImageList = Me.imgToolbars
        Me.butUpDirXP.ImeMode = CType(resources.GetObject("butUpDirXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butUpDirXP.islarge = False
        Me.butUpDirXP.Location = CType(resources.GetObject("butUpDirXP.Location"), System.Drawing.Point)
        Me.butUpDirXP.Name = "butUpDirXP"
        Me.butUpDirXP.RightToLeft = CType(resources.GetObject("butUpDirXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butUpDirXP.Size = CType(resources.GetObject("butUpDirXP.Size"), System.Drawing.Size)
        Me.butUpDirXP.SizeMode = CType(resources.GetObject("butUpDirXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butUpDirXP.TabIndex = CType(resources.GetObject("butUpDirXP.TabIndex"), Integer)
        Me.butUpDirXP.TabStop = False
        Me.butUpDirXP.Text = resources.GetString("butUpDirXP.Text")
        Me.ToolTip.SetToolTip(Me.butUpDirXP, resources.GetString("butUpDirXP.ToolTip"))
        Me.butUpDirXP.Visible = CType(resources.GetObject("butUpDirXP.Visible"), Boolean)
        '
        'butUpDirRemoteXP
        '
        Me.butUpDirRemoteXP.AccessibleDescription = CType(resources.GetObject("butUpDirRemoteXP.AccessibleDescription"), String)
        Me.butUpDirRemoteXP.AccessibleName = CType(resources.GetObject("butUpDirRemoteXP.AccessibleName"), String)
        Me.butUpDirRemoteXP.Anchor = CType(resources.GetObject("butUpDirRemoteXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butUpDirRemoteXP.BackgroundImage = CType(resources.GetObject("butUpDirRemoteXP.BackgroundImage"), System.Drawing.Image)
        Me.butUpDirRemoteXP.Dock = CType(resources.GetObject("butUpDirRemoteXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butUpDirRemoteXP.Enabled = CType(resources.GetObject("butUpDirRemoteXP.Enabled"), Boolean)
        Me.butUpDirRemoteXP.Font = CType(resources.GetObject("butUpDirRemoteXP.Font"), System.Drawing.Font)
        Me.butUpDirRemoteXP.Image = CType(resources.GetObject("butUpDirRemoteXP.Image"), System.Drawing.Image)
        Me.butUpDirRemoteXP.ImageIndex = 13
        Me.butUpDirRemoteXP.ImageList = Me.imgToolbars
        Me.butUpDirRemoteXP.ImeMode = CType(resources.GetObject("butUpDirRemoteXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butUpDirRemoteXP.islarge = False
        Me.butUpDirRemoteXP.Location = CType(resources.GetObject("butUpDirRemoteXP.Location"), System.Drawing.Point)
        Me.butUpDirRemoteXP.Name = "butUpDirRemoteXP"
        Me.butUpDirRemoteXP.RightToLeft = CType(resources.GetObject("butUpDirRemoteXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butUpDirRemoteXP.Size = CType(resources.GetObject("butUpDirRemoteXP.Size"), System.Drawing.Size)
        Me.butUpDirRemoteXP.SizeMode = CType(resources.GetObject("butUpDirRemoteXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butUpDirRemoteXP.TabIndex = CType(resources.GetObject("butUpDirRemoteXP.TabIndex"), Integer)
        Me.butUpDirRemoteXP.TabStop = False
        Me.butUpDirRemoteXP.Text = resources.GetString("butUpDirRemoteXP.Text")
        Me.ToolTip.SetToolTip(Me.butUpDirRemoteXP, resources.GetString("butUpDirRemoteXP.ToolTip"))
        Me.butUpDirRemoteXP.Visible = CType(resources.GetObject("butUpDirRemoteXP.Visible"), Boolean)
        '
        'butUploadXP
        '
        Me.butUploadXP.AccessibleDescription = CType(resources.GetObject("butUploadXP.AccessibleDescription"), String)
        Me.butUploadXP.AccessibleName = CType(resources.GetObject("butUploadXP.AccessibleName"), String)
        Me.butUploadXP.Anchor = CType(resources.GetObject("butUploadXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butUploadXP.BackgroundImage = CType(resources.GetObject("butUploadXP.BackgroundImage"), System.Drawing.Image)
        Me.butUploadXP.Dock = CType(resources.GetObject("butUploadXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butUploadXP.Enabled = CType(resources.GetObject("butUploadXP.Enabled"), Boolean)
        Me.butUploadXP.Font = CType(resources.GetObject("butUploadXP.Font"), System.Drawing.Font)
        Me.butUploadXP.Image = CType(resources.GetObject("butUploadXP.Image"), System.Drawing.Image)
        Me.butUploadXP.ImageIndex = 2
        Me.butUploadXP.ImageList = Me.imgToolbars
        Me.butUploadXP.ImeMode = CType(resources.GetObject("butUploadXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butUploadXP.islarge = False
        Me.butUploadXP.Location = CType(resources.GetObject("butUploadXP.Location"), System.Drawing.Point)
        Me.butUploadXP.Name = "butUploadXP"
        Me.butUploadXP.RightToLeft = CType(resources.GetObject("butUploadXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butUploadXP.Size = CType(resources.GetObject("butUploadXP.Size"), System.Drawing.Size)
        Me.butUploadXP.SizeMode = CType(resources.GetObject("butUploadXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butUploadXP.TabIndex = CType(resources.GetObject("butUploadXP.TabIndex"), Integer)
        Me.butUploadXP.TabStop = False
        Me.butUploadXP.Text = resources.GetString("butUploadXP.Text")
        Me.ToolTip.SetToolTip(Me.butUploadXP, resources.GetString("butUploadXP.ToolTip"))
        Me.butUploadXP.Visible = CType(resources.GetObject("butUploadXP.Visible"), Boolean)
        '
        'butDownloadXP
        '
        Me.butDownloadXP.AccessibleDescription = CType(resources.GetObject("butDownloadXP.AccessibleDescription"), String)
        Me.butDownloadXP.AccessibleName = CType(resources.GetObject("butDownloadXP.AccessibleName"), String)
        Me.butDownloadXP.Anchor = CType(resources.GetObject("butDownloadXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butDownloadXP.BackgroundImage = CType(resources.GetObject("butDownloadXP.BackgroundImage"), System.Drawing.Image)
        Me.butDownloadXP.Dock = CType(resources.GetObject("butDownloadXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butDownloadXP.Enabled = CType(resources.GetObject("butDownloadXP.Enabled"), Boolean)
        Me.butDownloadXP.Font = CType(resources.GetObject("butDownloadXP.Font"), System.Drawing.Font)
        Me.butDownloadXP.Image = CType(resources.GetObject("butDownloadXP.Image"), System.Drawing.Image)
        Me.butDownloadXP.ImageIndex = 3
        Me.butDownloadXP.ImageList = Me.imgToolbars
        Me.butDownloadXP.ImeMode = CType(resources.GetObject("butDownloadXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butDownloadXP.islarge = False
        Me.butDownloadXP.Location = CType(resources.GetObject("butDownloadXP.Location"), System.Drawing.Point)
        Me.butDownloadXP.Name = "butDownloadXP"
        Me.butDownloadXP.RightToLeft = CType(resources.GetObject("butDownloadXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butDownloadXP.Size = CType(resources.GetObject("butDownloadXP.Size"), System.Drawing.Size)
        Me.butDownloadXP.SizeMode = CType(resources.GetObject("butDownloadXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butDownloadXP.TabIndex = CType(resources.GetObject("butDownloadXP.TabIndex"), Integer)
        Me.butDownloadXP.TabStop = False
        Me.butDownloadXP.Text = resources.GetString("butDownloadXP.Text")
        Me.ToolTip.SetToolTip(Me.butDownloadXP, resources.GetString("butDownloadXP.ToolTip"))
        Me.butDownloadXP.Visible = CType(resources.GetObject("butDownloadXP.Visible"), Boolean)
        '
        'pbLocalStyleListXP
        '
        Me.pbLocalStyleListXP.AccessibleDescription = CType(resources.GetObject("pbLocalStyleListXP.AccessibleDescription"), String)
        Me.pbLocalStyleListXP.AccessibleName = CType(resources.GetObject("pbLocalStyleListXP.AccessibleName"), String)
        Me.pbLocalStyleListXP.Anchor = CType(resources.GetObject("pbLocalStyleListXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pbLocalStyleListXP.BackgroundImage = CType(resources.GetObject("pbLocalStyleListXP.BackgroundImage"), System.Drawing.Image)
        Me.pbLocalStyleListXP.Dock = CType(resources.GetObject("pbLocalStyleListXP.Dock"), System.Windows.Forms.DockStyle)
        Me.pbLocalStyleListXP.Enabled = CType(resources.GetObject("pbLocalStyleListXP.Enabled"), Boolean)
        Me.pbLocalStyleListXP.Font = CType(resources.GetObject("pbLocalStyleListXP.Font"), System.Drawing.Font)
        Me.pbLocalStyleListXP.Image = CType(resources.GetObject("pbLocalStyleListXP.Image"), System.Drawing.Image)
        Me.pbLocalStyleListXP.ImageIndex = 0
        Me.pbLocalStyleListXP.ImageList = Me.ImageListView
        Me.pbLocalStyleListXP.ImeMode = CType(resources.GetObject("pbLocalStyleListXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pbLocalStyleListXP.islarge = True
        Me.pbLocalStyleListXP.Location = CType(resources.GetObject("pbLocalStyleListXP.Location"), System.Drawing.Point)
        Me.pbLocalStyleListXP.Name = "pbLocalStyleListXP"
        Me.pbLocalStyleListXP.RightToLeft = CType(resources.GetObject("pbLocalStyleListXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pbLocalStyleListXP.Size = CType(resources.GetObject("pbLocalStyleListXP.Size"), System.Drawing.Size)
        Me.pbLocalStyleListXP.SizeMode = CType(resources.GetObject("pbLocalStyleListXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.pbLocalStyleListXP.TabIndex = CType(resources.GetObject("pbLocalStyleListXP.TabIndex"), Integer)
        Me.pbLocalStyleListXP.TabStop = False
        Me.pbLocalStyleListXP.Text = resources.GetString("pbLocalStyleListXP.Text")
        Me.ToolTip.SetToolTip(Me.pbLocalStyleListXP, resources.GetString("pbLocalStyleListXP.ToolTip"))
        Me.pbLocalStyleListXP.Visible = CType(resources.GetObject("pbLocalStyleListXP.Visible"), Boolean)
        '
        'ImageListView
        '
        Me.ImageListView.ColorDepth = System.Windows.Forms.ColorDepth.Depth24Bit
        Me.ImageListView.ImageSize = CType(resources.GetObject("ImageListView.ImageSize"), System.Drawing.Size)
        Me.ImageListView.ImageStream = CType(resources.GetObject("ImageListView.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListView.TransparentColor = System.Drawing.Color.Transparent
        '
        'pbRemoteStyleListXP
        '
        Me.pbRemoteStyleListXP.AccessibleDescription = CType(resources.GetObject("pbRemoteStyleListXP.AccessibleDescription"), String)
        Me.pbRemoteStyleListXP.AccessibleName = CType(resources.GetObject("pbRemoteStyleListXP.AccessibleName"), String)
        Me.pbRemoteStyleListXP.Anchor = CType(resources.GetObject("pbRemoteStyleListXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.pbRemoteStyleListXP.BackgroundImage = CType(resources.GetObject("pbRemoteStyleListXP.BackgroundImage"), System.Drawing.Image)
        Me.pbRemoteStyleListXP.Dock = CType(resources.GetObject("pbRemoteStyleListXP.Dock"), System.Windows.Forms.DockStyle)
        Me.pbRemoteStyleListXP.Enabled = CType(resources.GetObject("pbRemoteStyleListXP.Enabled"), Boolean)
        Me.pbRemoteStyleListXP.Font = CType(resources.GetObject("pbRemoteStyleListXP.Font"), System.Drawing.Font)
        Me.pbRemoteStyleListXP.Image = CType(resources.GetObject("pbRemoteStyleListXP.Image"), System.Drawing.Image)
        Me.pbRemoteStyleListXP.ImageIndex = 0
        Me.pbRemoteStyleListXP.ImageList = Me.ImageListView
        Me.pbRemoteStyleListXP.ImeMode = CType(resources.GetObject("pbRemoteStyleListXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.pbRemoteStyleListXP.islarge = True
        Me.pbRemoteStyleListXP.Location = CType(resources.GetObject("pbRemoteStyleListXP.Location"), System.Drawing.Point)
        Me.pbRemoteStyleListXP.Name = "pbRemoteStyleListXP"
        Me.pbRemoteStyleListXP.RightToLeft = CType(resources.GetObject("pbRemoteStyleListXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.pbRemoteStyleListXP.Size = CType(resources.GetObject("pbRemoteStyleListXP.Size"), System.Drawing.Size)
        Me.pbRemoteStyleListXP.SizeMode = CType(resources.GetObject("pbRemoteStyleListXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.pbRemoteStyleListXP.TabIndex = CType(resources.GetObject("pbRemoteStyleListXP.TabIndex"), Integer)
        Me.pbRemoteStyleListXP.TabStop = False
        Me.pbRemoteStyleListXP.Text = resources.GetString("pbRemoteStyleListXP.Text")
        Me.ToolTip.SetToolTip(Me.pbRemoteStyleListXP, resources.GetString("pbRemoteStyleListXP.ToolTip"))
        Me.pbRemoteStyleListXP.Visible = CType(resources.GetObject("pbRemoteStyleListXP.Visible"), Boolean)
        '
        'panLocal
        '
        Me.panLocal.AccessibleDescription = CType(resources.GetObject("panLocal.AccessibleDescription"), String)
        Me.panLocal.AccessibleName = CType(resources.GetObject("panLocal.AccessibleName"), String)
        Me.panLocal.Anchor = CType(resources.GetObject("panLocal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panLocal.AutoScroll = CType(resources.GetObject("panLocal.AutoScroll"), Boolean)
        Me.panLocal.AutoScrollMargin = CType(resources.GetObject("panLocal.AutoScrollMargin"), System.Drawing.Size)
        Me.panLocal.AutoScrollMinSize = CType(resources.GetObject("panLocal.AutoScrollMinSize"), System.Drawing.Size)
        Me.panLocal.BackgroundImage = CType(resources.GetObject("panLocal.BackgroundImage"), System.Drawing.Image)
        Me.panLocal.Controls.AddRange(New System.Windows.Forms.Control() {Me.lvwLocal, Me.panLocalTop, Me.panLocalBottom})
        Me.panLocal.Dock = CType(resources.GetObject("panLocal.Dock"), System.Windows.Forms.DockStyle)
        Me.panLocal.Enabled = CType(resources.GetObject("panLocal.Enabled"), Boolean)
        Me.panLocal.Font = CType(resources.GetObject("panLocal.Font"), System.Drawing.Font)
        Me.panLocal.ImeMode = CType(resources.GetObject("panLocal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panLocal.Location = CType(resources.GetObject("panLocal.Location"), System.Drawing.Point)
        Me.panLocal.Name = "panLocal"
        Me.panLocal.RightToLeft = CType(resources.GetObject("panLocal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panLocal.Size = CType(resources.GetObject("panLocal.Size"), System.Drawing.Size)
        Me.panLocal.TabIndex = CType(resources.GetObject("panLocal.TabIndex"), Integer)
        Me.panLocal.Text = resources.GetString("panLocal.Text")
        Me.ToolTip.SetToolTip(Me.panLocal, resources.GetString("panLocal.ToolTip"))
        Me.panLocal.Visible = CType(resources.GetObject("panLocal.Visible"), Boolean)
        '
        'panLocalTop
        '
        Me.panLocalTop.AccessibleDescription = CType(resources.GetObject("panLocalTop.AccessibleDescription"), String)
        Me.panLocalTop.AccessibleName = CType(resources.GetObject("panLocalTop.AccessibleName"), String)
        Me.panLocalTop.Anchor = CType(resources.GetObject("panLocalTop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panLocalTop.AutoScroll = CType(resources.GetObject("panLocalTop.AutoScroll"), Boolean)
        Me.panLocalTop.AutoScrollMargin = CType(resources.GetObject("panLocalTop.AutoScrollMargin"), System.Drawing.Size)
        Me.panLocalTop.AutoScrollMinSize = CType(resources.GetObject("panLocalTop.AutoScrollMinSize"), System.Drawing.Size)
        Me.panLocalTop.BackgroundImage = CType(resources.GetObject("panLocalTop.BackgroundImage"), System.Drawing.Image)
        Me.panLocalTop.Controls.AddRange(New System.Windows.Forms.Control() {Me.panLocalSubTop1, Me.panLocalSubTop2})
        Me.panLocalTop.Dock = CType(resources.GetObject("panLocalTop.Dock"), System.Windows.Forms.DockStyle)
        Me.panLocalTop.Enabled = CType(resources.GetObject("panLocalTop.Enabled"), Boolean)
        Me.panLocalTop.Font = CType(resources.GetObject("panLocalTop.Font"), System.Drawing.Font)
        Me.panLocalTop.ImeMode = CType(resources.GetObject("panLocalTop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panLocalTop.Location = CType(resources.GetObject("panLocalTop.Location"), System.Drawing.Point)
        Me.panLocalTop.Name = "panLocalTop"
        Me.panLocalTop.RightToLeft = CType(resources.GetObject("panLocalTop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panLocalTop.Size = CType(resources.GetObject("panLocalTop.Size"), System.Drawing.Size)
        Me.panLocalTop.TabIndex = CType(resources.GetObject("panLocalTop.TabIndex"), Integer)
        Me.panLocalTop.Text = resources.GetString("panLocalTop.Text")
        Me.ToolTip.SetToolTip(Me.panLocalTop, resources.GetString("panLocalTop.ToolTip"))
        Me.panLocalTop.Visible = CType(resources.GetObject("panLocalTop.Visible"), Boolean)
        '
        'panLocalSubTop1
        '
        Me.panLocalSubTop1.AccessibleDescription = CType(resources.GetObject("panLocalSubTop1.AccessibleDescription"), String)
        Me.panLocalSubTop1.AccessibleName = CType(resources.GetObject("panLocalSubTop1.AccessibleName"), String)
        Me.panLocalSubTop1.Anchor = CType(resources.GetObject("panLocalSubTop1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panLocalSubTop1.AutoScroll = CType(resources.GetObject("panLocalSubTop1.AutoScroll"), Boolean)
        Me.panLocalSubTop1.AutoScrollMargin = CType(resources.GetObject("panLocalSubTop1.AutoScrollMargin"), System.Drawing.Size)
        Me.panLocalSubTop1.AutoScrollMinSize = CType(resources.GetObject("panLocalSubTop1.AutoScrollMinSize"), System.Drawing.Size)
        Me.panLocalSubTop1.BackgroundImage = CType(resources.GetObject("panLocalSubTop1.BackgroundImage"), System.Drawing.Image)
        Me.panLocalSubTop1.Controls.AddRange(New System.Windows.Forms.Control() {Me.LmSystemCombo1})
        Me.panLocalSubTop1.Dock = CType(resources.GetObject("panLocalSubTop1.Dock"), System.Windows.Forms.DockStyle)
        Me.panLocalSubTop1.DockPadding.Left = 4
        Me.panLocalSubTop1.DockPadding.Top = 4

    End Sub

End Class
