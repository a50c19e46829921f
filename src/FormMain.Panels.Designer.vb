Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializePanels()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormMain))
        Me.panLocalSubTop1.Enabled = CType(resources.GetObject("panLocalSubTop1.Enabled"), Boolean)
        Me.panLocalSubTop1.Font = CType(resources.GetObject("panLocalSubTop1.Font"), System.Drawing.Font)
        Me.panLocalSubTop1.ImeMode = CType(resources.GetObject("panLocalSubTop1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panLocalSubTop1.Location = CType(resources.GetObject("panLocalSubTop1.Location"), System.Drawing.Point)
        Me.panLocalSubTop1.Name = "panLocalSubTop1"
        Me.panLocalSubTop1.RightToLeft = CType(resources.GetObject("panLocalSubTop1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panLocalSubTop1.Size = CType(resources.GetObject("panLocalSubTop1.Size"), System.Drawing.Size)
        Me.panLocalSubTop1.TabIndex = CType(resources.GetObject("panLocalSubTop1.TabIndex"), Integer)
        Me.panLocalSubTop1.Text = resources.GetString("panLocalSubTop1.Text")
        Me.ToolTip.SetToolTip(Me.panLocalSubTop1, resources.GetString("panLocalSubTop1.ToolTip"))
        Me.panLocalSubTop1.Visible = CType(resources.GetObject("panLocalSubTop1.Visible"), Boolean)
        '
        'panLocalSubTop2
        '
        Me.panLocalSubTop2.AccessibleDescription = CType(resources.GetObject("panLocalSubTop2.AccessibleDescription"), String)
        Me.panLocalSubTop2.AccessibleName = CType(resources.GetObject("panLocalSubTop2.AccessibleName"), String)
        Me.panLocalSubTop2.Anchor = CType(resources.GetObject("panLocalSubTop2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panLocalSubTop2.AutoScroll = CType(resources.GetObject("panLocalSubTop2.AutoScroll"), Boolean)
        Me.panLocalSubTop2.AutoScrollMargin = CType(resources.GetObject("panLocalSubTop2.AutoScrollMargin"), System.Drawing.Size)
        Me.panLocalSubTop2.AutoScrollMinSize = CType(resources.GetObject("panLocalSubTop2.AutoScrollMinSize"), System.Drawing.Size)
        Me.panLocalSubTop2.BackgroundImage = CType(resources.GetObject("panLocalSubTop2.BackgroundImage"), System.Drawing.Image)
        Me.panLocalSubTop2.Controls.AddRange(New System.Windows.Forms.Control() {Me.pbLocalStyleListXP, Me.butUpDirXP})
        Me.panLocalSubTop2.Dock = CType(resources.GetObject("panLocalSubTop2.Dock"), System.Windows.Forms.DockStyle)
        Me.panLocalSubTop2.Enabled = CType(resources.GetObject("panLocalSubTop2.Enabled"), Boolean)
        Me.panLocalSubTop2.Font = CType(resources.GetObject("panLocalSubTop2.Font"), System.Drawing.Font)
        Me.panLocalSubTop2.ImeMode = CType(resources.GetObject("panLocalSubTop2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panLocalSubTop2.Location = CType(resources.GetObject("panLocalSubTop2.Location"), System.Drawing.Point)
        Me.panLocalSubTop2.Name = "panLocalSubTop2"
        Me.panLocalSubTop2.RightToLeft = CType(resources.GetObject("panLocalSubTop2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panLocalSubTop2.Size = CType(resources.GetObject("panLocalSubTop2.Size"), System.Drawing.Size)
        Me.panLocalSubTop2.TabIndex = CType(resources.GetObject("panLocalSubTop2.TabIndex"), Integer)
        Me.panLocalSubTop2.Text = resources.GetString("panLocalSubTop2.Text")
        Me.ToolTip.SetToolTip(Me.panLocalSubTop2, resources.GetString("panLocalSubTop2.ToolTip"))
        Me.panLocalSubTop2.Visible = CType(resources.GetObject("panLocalSubTop2.Visible"), Boolean)
        '
        'panLocalBottom
        '
        Me.panLocalBottom.AccessibleDescription = CType(resources.GetObject("panLocalBottom.AccessibleDescription"), String)
        Me.panLocalBottom.AccessibleName = CType(resources.GetObject("panLocalBottom.AccessibleName"), String)
        Me.panLocalBottom.Anchor = CType(resources.GetObject("panLocalBottom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panLocalBottom.AutoScroll = CType(resources.GetObject("panLocalBottom.AutoScroll"), Boolean)
        Me.panLocalBottom.AutoScrollMargin = CType(resources.GetObject("panLocalBottom.AutoScrollMargin"), System.Drawing.Size)
        Me.panLocalBottom.AutoScrollMinSize = CType(resources.GetObject("panLocalBottom.AutoScrollMinSize"), System.Drawing.Size)
        Me.panLocalBottom.BackgroundImage = CType(resources.GetObject("panLocalBottom.BackgroundImage"), System.Drawing.Image)
        Me.panLocalBottom.Controls.AddRange(New System.Windows.Forms.Control() {Me.panLocalToolbar})
        Me.panLocalBottom.Dock = CType(resources.GetObject("panLocalBottom.Dock"), System.Windows.Forms.DockStyle)
        Me.panLocalBottom.Enabled = CType(resources.GetObject("panLocalBottom.Enabled"), Boolean)
        Me.panLocalBottom.Font = CType(resources.GetObject("panLocalBottom.Font"), System.Drawing.Font)
        Me.panLocalBottom.ImeMode = CType(resources.GetObject("panLocalBottom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panLocalBottom.Location = CType(resources.GetObject("panLocalBottom.Location"), System.Drawing.Point)
        Me.panLocalBottom.Name = "panLocalBottom"
        Me.panLocalBottom.RightToLeft = CType(resources.GetObject("panLocalBottom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panLocalBottom.Size = CType(resources.GetObject("panLocalBottom.Size"), System.Drawing.Size)
        Me.panLocalBottom.TabIndex = CType(resources.GetObject("panLocalBottom.TabIndex"), Integer)
        Me.panLocalBottom.Text = resources.GetString("panLocalBottom.Text")
        Me.ToolTip.SetToolTip(Me.panLocalBottom, resources.GetString("panLocalBottom.ToolTip"))
        Me.panLocalBottom.Visible = CType(resources.GetObject("panLocalBottom.Visible"), Boolean)
        '
        'Splitter1
        '
        Me.Splitter1.AccessibleDescription = CType(resources.GetObject("Splitter1.AccessibleDescription"), String)
        Me.Splitter1.AccessibleName = CType(resources.GetObject("Splitter1.AccessibleName"), String)
        Me.Splitter1.Anchor = CType(resources.GetObject("Splitter1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.Splitter1.BackgroundImage = CType(resources.GetObject("Splitter1.BackgroundImage"), System.Drawing.Image)
        Me.Splitter1.Dock = CType(resources.GetObject("Splitter1.Dock"), System.Windows.Forms.DockStyle)
        Me.Splitter1.Enabled = CType(resources.GetObject("Splitter1.Enabled"), Boolean)
        Me.Splitter1.Font = CType(resources.GetObject("Splitter1.Font"), System.Drawing.Font)
        Me.Splitter1.ImeMode = CType(resources.GetObject("Splitter1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Splitter1.Location = CType(resources.GetObject("Splitter1.Location"), System.Drawing.Point)
        Me.Splitter1.MinExtra = CType(resources.GetObject("Splitter1.MinExtra"), Integer)
        Me.Splitter1.MinSize = CType(resources.GetObject("Splitter1.MinSize"), Integer)
        Me.Splitter1.Name = "Splitter1"
        Me.Splitter1.RightToLeft = CType(resources.GetObject("Splitter1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.Splitter1.Size = CType(resources.GetObject("Splitter1.Size"), System.Drawing.Size)
        Me.Splitter1.TabIndex = CType(resources.GetObject("Splitter1.TabIndex"), Integer)
        Me.ToolTip.SetToolTip(Me.Splitter1, resources.GetString("Splitter1.ToolTip"))
        Me.Splitter1.Visible = CType(resources.GetObject("Splitter1.Visible"), Boolean)
        '
        'panRemote
        '
        Me.panRemote.AccessibleDescription = CType(resources.GetObject("panRemote.AccessibleDescription"), String)
        Me.panRemote.AccessibleName = CType(resources.GetObject("panRemote.AccessibleName"), String)
        Me.panRemote.Anchor = CType(resources.GetObject("panRemote.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panRemote.AutoScroll = CType(resources.GetObject("panRemote.AutoScroll"), Boolean)
        Me.panRemote.AutoScrollMargin = CType(resources.GetObject("panRemote.AutoScrollMargin"), System.Drawing.Size)
        Me.panRemote.AutoScrollMinSize = CType(resources.GetObject("panRemote.AutoScrollMinSize"), System.Drawing.Size)
        Me.panRemote.BackgroundImage = CType(resources.GetObject("panRemote.BackgroundImage"), System.Drawing.Image)
        Me.panRemote.Controls.AddRange(New System.Windows.Forms.Control() {Me.lvwRemote, Me.panRemoteTop, Me.panRemoteBottom})
        Me.panRemote.Dock = CType(resources.GetObject("panRemote.Dock"), System.Windows.Forms.DockStyle)
        Me.panRemote.Enabled = CType(resources.GetObject("panRemote.Enabled"), Boolean)
        Me.panRemote.Font = CType(resources.GetObject("panRemote.Font"), System.Drawing.Font)
        Me.panRemote.ImeMode = CType(resources.GetObject("panRemote.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panRemote.Location = CType(resources.GetObject("panRemote.Location"), System.Drawing.Point)
        Me.panRemote.Name = "panRemote"
        Me.panRemote.RightToLeft = CType(resources.GetObject("panRemote.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panRemote.Size = CType(resources.GetObject("panRemote.Size"), System.Drawing.Size)
        Me.panRemote.TabIndex = CType(resources.GetObject("panRemote.TabIndex"), Integer)
        Me.panRemote.Text = resources.GetString("panRemote.Text")
        Me.ToolTip.SetToolTip(Me.panRemote, resources.GetString("panRemote.ToolTip"))
        Me.panRemote.Visible = CType(resources.GetObject("panRemote.Visible"), Boolean)
        '
        'panRemoteTop
        '
        Me.panRemoteTop.AccessibleDescription = CType(resources.GetObject("panRemoteTop.AccessibleDescription"), String)
        Me.panRemoteTop.AccessibleName = CType(resources.GetObject("panRemoteTop.AccessibleName"), String)
        Me.panRemoteTop.Anchor = CType(resources.GetObject("panRemoteTop.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panRemoteTop.AutoScroll = CType(resources.GetObject("panRemoteTop.AutoScroll"), Boolean)
        Me.panRemoteTop.AutoScrollMargin = CType(resources.GetObject("panRemoteTop.AutoScrollMargin"), System.Drawing.Size)
        Me.panRemoteTop.AutoScrollMinSize = CType(resources.GetObject("panRemoteTop.AutoScrollMinSize"), System.Drawing.Size)
        Me.panRemoteTop.BackgroundImage = CType(resources.GetObject("panRemoteTop.BackgroundImage"), System.Drawing.Image)
        Me.panRemoteTop.Controls.AddRange(New System.Windows.Forms.Control() {Me.panRemoteSubTop1, Me.panRemoteSubTop2})
        Me.panRemoteTop.Dock = CType(resources.GetObject("panRemoteTop.Dock"), System.Windows.Forms.DockStyle)
        Me.panRemoteTop.Enabled = CType(resources.GetObject("panRemoteTop.Enabled"), Boolean)
        Me.panRemoteTop.Font = CType(resources.GetObject("panRemoteTop.Font"), System.Drawing.Font)
        Me.panRemoteTop.ImeMode = CType(resources.GetObject("panRemoteTop.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panRemoteTop.Location = CType(resources.GetObject("panRemoteTop.Location"), System.Drawing.Point)
        Me.panRemoteTop.Name = "panRemoteTop"
        Me.panRemoteTop.RightToLeft = CType(resources.GetObject("panRemoteTop.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panRemoteTop.Size = CType(resources.GetObject("panRemoteTop.Size"), System.Drawing.Size)
        Me.panRemoteTop.TabIndex = CType(resources.GetObject("panRemoteTop.TabIndex"), Integer)
        Me.panRemoteTop.Text = resources.GetString("panRemoteTop.Text")
        Me.ToolTip.SetToolTip(Me.panRemoteTop, resources.GetString("panRemoteTop.ToolTip"))
        Me.panRemoteTop.Visible = CType(resources.GetObject("panRemoteTop.Visible"), Boolean)
        '
        'panRemoteSubTop1
        '
        Me.panRemoteSubTop1.AccessibleDescription = CType(resources.GetObject("panRemoteSubTop1.AccessibleDescription"), String)
        Me.panRemoteSubTop1.AccessibleName = CType(resources.GetObject("panRemoteSubTop1.AccessibleName"), String)
        Me.panRemoteSubTop1.Anchor = CType(resources.GetObject("panRemoteSubTop1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panRemoteSubTop1.AutoScroll = CType(resources.GetObject("panRemoteSubTop1.AutoScroll"), Boolean)
        Me.panRemoteSubTop1.AutoScrollMargin = CType(resources.GetObject("panRemoteSubTop1.AutoScrollMargin"), System.Drawing.Size)
        Me.panRemoteSubTop1.AutoScrollMinSize = CType(resources.GetObject("panRemoteSubTop1.AutoScrollMinSize"), System.Drawing.Size)
        Me.panRemoteSubTop1.BackgroundImage = CType(resources.GetObject("panRemoteSubTop1.BackgroundImage"), System.Drawing.Image)
        Me.panRemoteSubTop1.Controls.AddRange(New System.Windows.Forms.Control() {Me.cboRemoteDir})
        Me.panRemoteSubTop1.Dock = CType(resources.GetObject("panRemoteSubTop1.Dock"), System.Windows.Forms.DockStyle)
        Me.panRemoteSubTop1.DockPadding.Left = 4
        Me.panRemoteSubTop1.DockPadding.Top = 4
        Me.panRemoteSubTop1.Enabled = CType(resources.GetObject("panRemoteSubTop1.Enabled"), Boolean)
        Me.panRemoteSubTop1.Font = CType(resources.GetObject("panRemoteSubTop1.Font"), System.Drawing.Font)
        Me.panRemoteSubTop1.ImeMode = CType(resources.GetObject("panRemoteSubTop1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panRemoteSubTop1.Location = CType(resources.GetObject("panRemoteSubTop1.Location"), System.Drawing.Point)
        Me.panRemoteSubTop1.Name = "panRemoteSubTop1"
        Me.panRemoteSubTop1.RightToLeft = CType(resources.GetObject("panRemoteSubTop1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panRemoteSubTop1.Size = CType(resources.GetObject("panRemoteSubTop1.Size"), System.Drawing.Size)
        Me.panRemoteSubTop1.TabIndex = CType(resources.GetObject("panRemoteSubTop1.TabIndex"), Integer)
        Me.panRemoteSubTop1.Text = resources.GetString("panRemoteSubTop1.Text")
        Me.ToolTip.SetToolTip(Me.panRemoteSubTop1, resources.GetString("panRemoteSubTop1.ToolTip"))
        Me.panRemoteSubTop1.Visible = CType(resources.GetObject("panRemoteSubTop1.Visible"), Boolean)
        '
        'panRemoteSubTop2
        '
        Me.panRemoteSubTop2.AccessibleDescription = CType(resources.GetObject("panRemoteSubTop2.AccessibleDescription"), String)
        Me.panRemoteSubTop2.AccessibleName = CType(resources.GetObject("panRemoteSubTop2.AccessibleName"), String)
        Me.panRemoteSubTop2.Anchor = CType(resources.GetObject("panRemoteSubTop2.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panRemoteSubTop2.AutoScroll = CType(resources.GetObject("panRemoteSubTop2.AutoScroll"), Boolean)
        Me.panRemoteSubTop2.AutoScrollMargin = CType(resources.GetObject("panRemoteSubTop2.AutoScrollMargin"), System.Drawing.Size)
        Me.panRemoteSubTop2.AutoScrollMinSize = CType(resources.GetObject("panRemoteSubTop2.AutoScrollMinSize"), System.Drawing.Size)
        Me.panRemoteSubTop2.BackgroundImage = CType(resources.GetObject("panRemoteSubTop2.BackgroundImage"), System.Drawing.Image)
        Me.panRemoteSubTop2.Controls.AddRange(New System.Windows.Forms.Control() {Me.pbRemoteStyleListXP, Me.butUpDirRemoteXP})
        Me.panRemoteSubTop2.Dock = CType(resources.GetObject("panRemoteSubTop2.Dock"), System.Windows.Forms.DockStyle)
        Me.panRemoteSubTop2.Enabled = CType(resources.GetObject("panRemoteSubTop2.Enabled"), Boolean)
        Me.panRemoteSubTop2.Font = CType(resources.GetObject("panRemoteSubTop2.Font"), System.Drawing.Font)
        Me.panRemoteSubTop2.ImeMode = CType(resources.GetObject("panRemoteSubTop2.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panRemoteSubTop2.Location = CType(resources.GetObject("panRemoteSubTop2.Location"), System.Drawing.Point)
        Me.panRemoteSubTop2.Name = "panRemoteSubTop2"
        Me.panRemoteSubTop2.RightToLeft = CType(resources.GetObject("panRemoteSubTop2.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panRemoteSubTop2.Size = CType(resources.GetObject("panRemoteSubTop2.Size"), System.Drawing.Size)
        Me.panRemoteSubTop2.TabIndex = CType(resources.GetObject("panRemoteSubTop2.TabIndex"), Integer)
        Me.panRemoteSubTop2.Text = resources.GetString("panRemoteSubTop2.Text")
        Me.ToolTip.SetToolTip(Me.panRemoteSubTop2, resources.GetString("panRemoteSubTop2.ToolTip"))
        Me.panRemoteSubTop2.Visible = CType(resources.GetObject("panRemoteSubTop2.Visible"), Boolean)
        '
        'panRemoteBottom
        '
        Me.panRemoteBottom.AccessibleDescription = CType(resources.GetObject("panRemoteBottom.AccessibleDescription"), String)
        Me.panRemoteBottom.AccessibleName = CType(resources.GetObject("panRemoteBottom.AccessibleName"), String)
        Me.panRemoteBottom.Anchor = CType(resources.GetObject("panRemoteBottom.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panRemoteBottom.AutoScroll = CType(resources.GetObject("panRemoteBottom.AutoScroll"), Boolean)
        Me.panRemoteBottom.AutoScrollMargin = CType(resources.GetObject("panRemoteBottom.AutoScrollMargin"), System.Drawing.Size)
        Me.panRemoteBottom.AutoScrollMinSize = CType(resources.GetObject("panRemoteBottom.AutoScrollMinSize"), System.Drawing.Size)
        Me.panRemoteBottom.BackgroundImage = CType(resources.GetObject("panRemoteBottom.BackgroundImage"), System.Drawing.Image)
        Me.panRemoteBottom.Controls.AddRange(New System.Windows.Forms.Control() {Me.butRemoteAbortXP, Me.panRemoteToolbar, Me.panConnectionToolbar})
        Me.panRemoteBottom.Dock = CType(resources.GetObject("panRemoteBottom.Dock"), System.Windows.Forms.DockStyle)
        Me.panRemoteBottom.Enabled = CType(resources.GetObject("panRemoteBottom.Enabled"), Boolean)
        Me.panRemoteBottom.Font = CType(resources.GetObject("panRemoteBottom.Font"), System.Drawing.Font)
        Me.panRemoteBottom.ImeMode = CType(resources.GetObject("panRemoteBottom.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panRemoteBottom.Location = CType(resources.GetObject("panRemoteBottom.Location"), System.Drawing.Point)
        Me.panRemoteBottom.Name = "panRemoteBottom"
        Me.panRemoteBottom.RightToLeft = CType(resources.GetObject("panRemoteBottom.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panRemoteBottom.Size = CType(resources.GetObject("panRemoteBottom.Size"), System.Drawing.Size)
        Me.panRemoteBottom.TabIndex = CType(resources.GetObject("panRemoteBottom.TabIndex"), Integer)
        Me.panRemoteBottom.Text = resources.GetString("panRemoteBottom.Text")
        Me.ToolTip.SetToolTip(Me.panRemoteBottom, resources.GetString("panRemoteBottom.ToolTip"))
        Me.panRemoteBottom.Visible = CType(resources.GetObject("panRemoteBottom.Visible"), Boolean)
        '
        'panRemoteLeft
        '
        Me.panRemoteLeft.AccessibleDescription = CType(resources.GetObject("panRemoteLeft.AccessibleDescription"), String)
        Me.panRemoteLeft.AccessibleName = CType(resources.GetObject("panRemoteLeft.AccessibleName"), String)
        Me.panRemoteLeft.Anchor = CType(resources.GetObject("panRemoteLeft.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panRemoteLeft.AutoScroll = CType(resources.GetObject("panRemoteLeft.AutoScroll"), Boolean)
        Me.panRemoteLeft.AutoScrollMargin = CType(resources.GetObject("panRemoteLeft.AutoScrollMargin"), System.Drawing.Size)
        Me.panRemoteLeft.AutoScrollMinSize = CType(resources.GetObject("panRemoteLeft.AutoScrollMinSize"), System.Drawing.Size)
        Me.panRemoteLeft.BackgroundImage = CType(resources.GetObject("panRemoteLeft.BackgroundImage"), System.Drawing.Image)
        Me.panRemoteLeft.Controls.AddRange(New System.Windows.Forms.Control() {Me.panRemoteToolbarMiddle})
        Me.panRemoteLeft.Dock = CType(resources.GetObject("panRemoteLeft.Dock"), System.Windows.Forms.DockStyle)
        Me.panRemoteLeft.Enabled = CType(resources.GetObject("panRemoteLeft.Enabled"), Boolean)
        Me.panRemoteLeft.Font = CType(resources.GetObject("panRemoteLeft.Font"), System.Drawing.Font)
        Me.panRemoteLeft.ImeMode = CType(resources.GetObject("panRemoteLeft.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panRemoteLeft.Location = CType(resources.GetObject("panRemoteLeft.Location"), System.Drawing.Point)
        Me.panRemoteLeft.Name = "panRemoteLeft"
        Me.panRemoteLeft.RightToLeft = CType(resources.GetObject("panRemoteLeft.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panRemoteLeft.Size = CType(resources.GetObject("panRemoteLeft.Size"), System.Drawing.Size)
        Me.panRemoteLeft.TabIndex = CType(resources.GetObject("panRemoteLeft.TabIndex"), Integer)
        Me.panRemoteLeft.Text = resources.GetString("panRemoteLeft.Text")
        Me.ToolTip.SetToolTip(Me.panRemoteLeft, resources.GetString("panRemoteLeft.ToolTip"))
        Me.panRemoteLeft.Visible = CType(resources.GetObject("panRemoteLeft.Visible"), Boolean)
        '
        'panRemoteToolbarMiddle
        '
        Me.panRemoteToolbarMiddle.AccessibleDescription = CType(resources.GetObject("panRemoteToolbarMiddle.AccessibleDescription"), String)
        Me.panRemoteToolbarMiddle.AccessibleName = CType(resources.GetObject("panRemoteToolbarMiddle.AccessibleName"), String)
        Me.panRemoteToolbarMiddle.Anchor = CType(resources.GetObject("panRemoteToolbarMiddle.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panRemoteToolbarMiddle.AutoScroll = CType(resources.GetObject("panRemoteToolbarMiddle.AutoScroll"), Boolean)
        Me.panRemoteToolbarMiddle.AutoScrollMargin = CType(resources.GetObject("panRemoteToolbarMiddle.AutoScrollMargin"), System.Drawing.Size)
        Me.panRemoteToolbarMiddle.AutoScrollMinSize = CType(resources.GetObject("panRemoteToolbarMiddle.AutoScrollMinSize"), System.Drawing.Size)
        Me.panRemoteToolbarMiddle.BackgroundImage = CType(resources.GetObject("panRemoteToolbarMiddle.BackgroundImage"), System.Drawing.Image)
        Me.panRemoteToolbarMiddle.Controls.AddRange(New System.Windows.Forms.Control() {Me.butDownloadXP, Me.butUploadXP})
        Me.panRemoteToolbarMiddle.Dock = CType(resources.GetObject("panRemoteToolbarMiddle.Dock"), System.Windows.Forms.DockStyle)
        Me.panRemoteToolbarMiddle.Enabled = CType(resources.GetObject("panRemoteToolbarMiddle.Enabled"), Boolean)
        Me.panRemoteToolbarMiddle.Font = CType(resources.GetObject("panRemoteToolbarMiddle.Font"), System.Drawing.Font)
        Me.panRemoteToolbarMiddle.ImeMode = CType(resources.GetObject("panRemoteToolbarMiddle.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panRemoteToolbarMiddle.Location = CType(resources.GetObject("panRemoteToolbarMiddle.Location"), System.Drawing.Point)
        Me.panRemoteToolbarMiddle.Name = "panRemoteToolbarMiddle"
        Me.panRemoteToolbarMiddle.RightToLeft = CType(resources.GetObject("panRemoteToolbarMiddle.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panRemoteToolbarMiddle.Size = CType(resources.GetObject("panRemoteToolbarMiddle.Size"), System.Drawing.Size)
        Me.panRemoteToolbarMiddle.TabIndex = CType(resources.GetObject("panRemoteToolbarMiddle.TabIndex"), Integer)
        Me.panRemoteToolbarMiddle.Text = resources.GetString("panRemoteToolbarMiddle.Text")
        Me.ToolTip.SetToolTip(Me.panRemoteToolbarMiddle, resources.GetString("panRemoteToolbarMiddle.ToolTip"))
        Me.panRemoteToolbarMiddle.Visible = CType(resources.GetObject("panRemoteToolbarMiddle.Visible"), Boolean)
        '
        'mnuLocalStyleList
        '
        Me.mnuLocalStyleList.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuLocalLargeIcons, Me.mnuLocalSmallIcons, Me.mnuLocalList, Me.mnuLocalDetails})
        Me.mnuLocalStyleList.RightToLeft = CType(resources.GetObject("mnuLocalStyleList.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuLocalLargeIcons
        '
        Me.mnuLocalLargeIcons.Enabled = CType(resources.GetObject("mnuLocalLargeIcons.Enabled"), Boolean)
        Me.mnuLocalLargeIcons.Index = 0
        Me.mnuLocalLargeIcons.Shortcut = CType(resources.GetObject("mnuLocalLargeIcons.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuLocalLargeIcons.ShowShortcut = CType(resources.GetObject("mnuLocalLargeIcons.ShowShortcut"), Boolean)
        Me.mnuLocalLargeIcons.Text = resources.GetString("mnuLocalLargeIcons.Text")
        Me.mnuLocalLargeIcons.Visible = CType(resources.GetObject("mnuLocalLargeIcons.Visible"), Boolean)
        '
        'mnuLocalSmallIcons
        '
        Me.mnuLocalSmallIcons.Enabled = CType(resources.GetObject("mnuLocalSmallIcons.Enabled"), Boolean)
        Me.mnuLocalSmallIcons.Index = 1
        Me.mnuLocalSmallIcons.Shortcut = CType(resources.GetObject("mnuLocalSmallIcons.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuLocalSmallIcons.ShowShortcut = CType(resources.GetObject("mnuLocalSmallIcons.ShowShortcut"), Boolean)
        Me.mnuLocalSmallIcons.Text = resources.GetString("mnuLocalSmallIcons.Text")
        Me.mnuLocalSmallIcons.Visible = CType(resources.GetObject("mnuLocalSmallIcons.Visible"), Boolean)
        '
        'mnuLocalList
        '
        Me.mnuLocalList.Enabled = CType(resources.GetObject("mnuLocalList.Enabled"), Boolean)
        Me.mnuLocalList.Index = 2
        Me.mnuLocalList.Shortcut = CType(resources.GetObject("mnuLocalList.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuLocalList.ShowShortcut = CType(resources.GetObject("mnuLocalList.ShowShortcut"), Boolean)
        Me.mnuLocalList.Text = resources.GetString("mnuLocalList.Text")
        Me.mnuLocalList.Visible = CType(resources.GetObject("mnuLocalList.Visible"), Boolean)
        '
        'mnuLocalDetails
        '
        Me.mnuLocalDetails.Enabled = CType(resources.GetObject("mnuLocalDetails.Enabled"), Boolean)
        Me.mnuLocalDetails.Index = 3
        Me.mnuLocalDetails.Shortcut = CType(resources.GetObject("mnuLocalDetails.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuLocalDetails.ShowShortcut = CType(resources.GetObject("mnuLocalDetails.ShowShortcut"), Boolean)
        Me.mnuLocalDetails.Text = resources.GetString("mnuLocalDetails.Text")
        Me.mnuLocalDetails.Visible = CType(resources.GetObject("mnuLocalDetails.Visible"), Boolean)
        '
        'mnuRemoteStyleList
        '
        Me.mnuRemoteStyleList.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRemoteLargeIcons, Me.mnuRemoteSmallIcons, Me.mnuRemoteList, Me.mnuRemoteDetails})
        Me.mnuRemoteStyleList.RightToLeft = CType(resources.GetObject("mnuRemoteStyleList.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuRemoteLargeIcons
        '
        Me.mnuRemoteLargeIcons.Enabled = CType(resources.GetObject("mnuRemoteLargeIcons.Enabled"), Boolean)
        Me.mnuRemoteLargeIcons.Index = 0
        Me.mnuRemoteLargeIcons.Shortcut = CType(resources.GetObject("mnuRemoteLargeIcons.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuRemoteLargeIcons.ShowShortcut = CType(resources.GetObject("mnuRemoteLargeIcons.ShowShortcut"), Boolean)
        Me.mnuRemoteLargeIcons.Text = resources.GetString("mnuRemoteLargeIcons.Text")
        Me.mnuRemoteLargeIcons.Visible = CType(resources.GetObject("mnuRemoteLargeIcons.Visible"), Boolean)
        '
        'mnuRemoteSmallIcons
        '
        Me.mnuRemoteSmallIcons.Enabled = CType(resources.GetObject("mnuRemoteSmallIcons.Enabled"), Boolean)
        Me.mnuRemoteSmallIcons.Index = 1
        Me.mnuRemoteSmallIcons.Shortcut = CType(resources.GetObject("mnuRemoteSmallIcons.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuRemoteSmallIcons.ShowShortcut = CType(resources.GetObject("mnuRemoteSmallIcons.ShowShortcut"), Boolean)
        Me.mnuRemoteSmallIcons.Text = resources.GetString("mnuRemoteSmallIcons.Text")
        Me.mnuRemoteSmallIcons.Visible = CType(resources.GetObject("mnuRemoteSmallIcons.Visible"), Boolean)
        '
        'mnuRemoteList
        '
        Me.mnuRemoteList.Enabled = CType(resources.GetObject("mnuRemoteList.Enabled"), Boolean)
        Me.mnuRemoteList.Index = 2
        Me.mnuRemoteList.Shortcut = CType(resources.GetObject("mnuRemoteList.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuRemoteList.ShowShortcut = CType(resources.GetObject("mnuRemoteList.ShowShortcut"), Boolean)
        Me.mnuRemoteList.Text = resources.GetString("mnuRemoteList.Text")
        Me.mnuRemoteList.Visible = CType(resources.GetObject("mnuRemoteList.Visible"), Boolean)
        '
        'mnuRemoteDetails
        '
        Me.mnuRemoteDetails.Enabled = CType(resources.GetObject("mnuRemoteDetails.Enabled"), Boolean)
        Me.mnuRemoteDetails.Index = 3
        Me.mnuRemoteDetails.Shortcut = CType(resources.GetObject("mnuRemoteDetails.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuRemoteDetails.ShowShortcut = CType(resources.GetObject("mnuRemoteDetails.ShowShortcut"), Boolean)
        Me.mnuRemoteDetails.Text = resources.GetString("mnuRemoteDetails.Text")
        Me.mnuRemoteDetails.Visible = CType(resources.GetObject("mnuRemoteDetails.Visible"), Boolean)
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = resources.GetString("NotifyIcon1.Text")
        Me.NotifyIcon1.Visible = CType(resources.GetObject("NotifyIcon1.Visible"), Boolean)
        '
        'TimerRemoteDrop
        '
        Me.TimerRemoteDrop.Interval = 100
        '
        'TimerRefreshRemote
        '
        Me.TimerRefreshRemote.Interval = 100
        '
        'FormMain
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
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.panRemote, Me.panRemoteLeft, Me.Splitter1, Me.panLocal, Me.StatusBar1, Me.AxXceedFtp1})
        Me.Dock = CType(resources.GetObject("$this.Dock"), System.Windows.Forms.DockStyle)
        Me.Enabled = CType(resources.GetObject("$this.Enabled"), Boolean)
        Me.Font = CType(resources.GetObject("$this.Font"), System.Drawing.Font)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.ImeMode = CType(resources.GetObject("$this.ImeMode"), System.Windows.Forms.ImeMode)
        Me.Location = CType(resources.GetObject("$this.Location"), System.Drawing.Point)
        Me.MaximumSize = CType(resources.GetObject("$this.MaximumSize"), System.Drawing.Size)
        Me.Menu = Me.MainMenu1
        Me.MinimumSize = CType(resources.GetObject("$this.MinimumSize"), System.Drawing.Size)
        Me.Name = "FormMain"
        Me.RightToLeft = CType(resources.GetObject("$this.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StartPosition = CType(resources.GetObject("$this.StartPosition"), System.Windows.Forms.FormStartPosition)
        Me.Text = resources.GetString("$this.Text")
        Me.Visible = CType(resources.GetObject("$this.Visible"), Boolean)
        CType(Me.AxXceedFtp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.panLocalToolbar.ResumeLayout(False)
        Me.panRemoteToolbar.ResumeLayout(False)
        Me.panConnectionToolbar.ResumeLayout(False)
        Me.panLocal.ResumeLayout(False)
        Me.panLocalTop.ResumeLayout(False)
        Me.panLocalSubTop1.ResumeLayout(False)
        Me.panLocalSubTop2.ResumeLayout(False)
        Me.panLocalBottom.ResumeLayout(False)
        Me.panRemote.ResumeLayout(False)
        Me.panRemoteTop.ResumeLayout(False)
        Me.panRemoteSubTop1.ResumeLayout(False)
        Me.panRemoteSubTop2.ResumeLayout(False)
        Me.panRemoteBottom.ResumeLayout(False)
        Me.panRemoteLeft.ResumeLayout(False)
        Me.panRemoteToolbarMiddle.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
