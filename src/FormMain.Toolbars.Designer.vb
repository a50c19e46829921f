#Region "Imports"
Imports System.Text
Imports System.Math
Imports LMFTPUtilWRP
Imports XceedFtpLib
#End Region

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form


    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeToolbars()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormMain))
        '
        'MenuItem11
        '
        Me.MenuItem11.Enabled = CType(resources.GetObject("MenuItem11.Enabled"), Boolean)
        Me.MenuItem11.Index = 4
        Me.MenuItem11.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuHelpTopics, Me.mnuHelpAbout})
        Me.MenuItem11.Shortcut = CType(resources.GetObject("MenuItem11.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem11.ShowShortcut = CType(resources.GetObject("MenuItem11.ShowShortcut"), Boolean)
        Me.MenuItem11.Text = resources.GetString("MenuItem11.Text")
        Me.MenuItem11.Visible = CType(resources.GetObject("MenuItem11.Visible"), Boolean)
        '
        'mnuHelpTopics
        '
        Me.mnuHelpTopics.Enabled = CType(resources.GetObject("mnuHelpTopics.Enabled"), Boolean)
        Me.mnuHelpTopics.Index = 0
        Me.mnuHelpTopics.Shortcut = CType(resources.GetObject("mnuHelpTopics.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuHelpTopics.ShowShortcut = CType(resources.GetObject("mnuHelpTopics.ShowShortcut"), Boolean)
        Me.mnuHelpTopics.Text = resources.GetString("mnuHelpTopics.Text")
        Me.mnuHelpTopics.Visible = CType(resources.GetObject("mnuHelpTopics.Visible"), Boolean)
        '
        'mnuHelpAbout
        '
        Me.mnuHelpAbout.Enabled = CType(resources.GetObject("mnuHelpAbout.Enabled"), Boolean)
        Me.mnuHelpAbout.Index = 1
        Me.mnuHelpAbout.Shortcut = CType(resources.GetObject("mnuHelpAbout.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuHelpAbout.ShowShortcut = CType(resources.GetObject("mnuHelpAbout.ShowShortcut"), Boolean)
        Me.mnuHelpAbout.Text = resources.GetString("mnuHelpAbout.Text")
        Me.mnuHelpAbout.Visible = CType(resources.GetObject("mnuHelpAbout.Visible"), Boolean)
        '
        'imgToolbars
        '
        Me.imgToolbars.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.imgToolbars.ImageSize = CType(resources.GetObject("imgToolbars.ImageSize"), System.Drawing.Size)
        Me.imgToolbars.ImageStream = CType(resources.GetObject("imgToolbars.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imgToolbars.TransparentColor = System.Drawing.Color.Fuchsia
        '
        'mnuConnections
        '
        Me.mnuConnections.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuConnect, Me.MenuItem19, Me.mnuNewConnection, Me.mnuDeleteConnection, Me.MenuItem12, Me.mnuPropertiesConnection})
        Me.mnuConnections.RightToLeft = CType(resources.GetObject("mnuConnections.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuConnect
        '
        Me.mnuConnect.Enabled = CType(resources.GetObject("mnuConnect.Enabled"), Boolean)
        Me.mnuConnect.Index = 0
        Me.mnuConnect.Shortcut = CType(resources.GetObject("mnuConnect.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuConnect.ShowShortcut = CType(resources.GetObject("mnuConnect.ShowShortcut"), Boolean)
        Me.mnuConnect.Text = resources.GetString("mnuConnect.Text")
        Me.mnuConnect.Visible = CType(resources.GetObject("mnuConnect.Visible"), Boolean)
        '
        'MenuItem19
        '
        Me.MenuItem19.Enabled = CType(resources.GetObject("MenuItem19.Enabled"), Boolean)
        Me.MenuItem19.Index = 1
        Me.MenuItem19.Shortcut = CType(resources.GetObject("MenuItem19.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem19.ShowShortcut = CType(resources.GetObject("MenuItem19.ShowShortcut"), Boolean)
        Me.MenuItem19.Text = resources.GetString("MenuItem19.Text")
        Me.MenuItem19.Visible = CType(resources.GetObject("MenuItem19.Visible"), Boolean)
        '
        'mnuNewConnection
        '
        Me.mnuNewConnection.Enabled = CType(resources.GetObject("mnuNewConnection.Enabled"), Boolean)
        Me.mnuNewConnection.Index = 2
        Me.mnuNewConnection.Shortcut = CType(resources.GetObject("mnuNewConnection.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuNewConnection.ShowShortcut = CType(resources.GetObject("mnuNewConnection.ShowShortcut"), Boolean)
        Me.mnuNewConnection.Text = resources.GetString("mnuNewConnection.Text")
        Me.mnuNewConnection.Visible = CType(resources.GetObject("mnuNewConnection.Visible"), Boolean)
        '
        'mnuDeleteConnection
        '
        Me.mnuDeleteConnection.Enabled = CType(resources.GetObject("mnuDeleteConnection.Enabled"), Boolean)
        Me.mnuDeleteConnection.Index = 3
        Me.mnuDeleteConnection.Shortcut = CType(resources.GetObject("mnuDeleteConnection.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuDeleteConnection.ShowShortcut = CType(resources.GetObject("mnuDeleteConnection.ShowShortcut"), Boolean)
        Me.mnuDeleteConnection.Text = resources.GetString("mnuDeleteConnection.Text")
        Me.mnuDeleteConnection.Visible = CType(resources.GetObject("mnuDeleteConnection.Visible"), Boolean)
        '
        'MenuItem12
        '
        Me.MenuItem12.Enabled = CType(resources.GetObject("MenuItem12.Enabled"), Boolean)
        Me.MenuItem12.Index = 4
        Me.MenuItem12.Shortcut = CType(resources.GetObject("MenuItem12.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem12.ShowShortcut = CType(resources.GetObject("MenuItem12.ShowShortcut"), Boolean)
        Me.MenuItem12.Text = resources.GetString("MenuItem12.Text")
        Me.MenuItem12.Visible = CType(resources.GetObject("MenuItem12.Visible"), Boolean)
        '
        'mnuPropertiesConnection
        '
        Me.mnuPropertiesConnection.Enabled = CType(resources.GetObject("mnuPropertiesConnection.Enabled"), Boolean)
        Me.mnuPropertiesConnection.Index = 5
        Me.mnuPropertiesConnection.Shortcut = CType(resources.GetObject("mnuPropertiesConnection.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuPropertiesConnection.ShowShortcut = CType(resources.GetObject("mnuPropertiesConnection.ShowShortcut"), Boolean)
        Me.mnuPropertiesConnection.Text = resources.GetString("mnuPropertiesConnection.Text")
        Me.mnuPropertiesConnection.Visible = CType(resources.GetObject("mnuPropertiesConnection.Visible"), Boolean)
        '
        'panLocalToolbar
        '
        Me.panLocalToolbar.AccessibleDescription = CType(resources.GetObject("panLocalToolbar.AccessibleDescription"), String)
        Me.panLocalToolbar.AccessibleName = CType(resources.GetObject("panLocalToolbar.AccessibleName"), String)
        Me.panLocalToolbar.Anchor = CType(resources.GetObject("panLocalToolbar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panLocalToolbar.AutoScroll = CType(resources.GetObject("panLocalToolbar.AutoScroll"), Boolean)
        Me.panLocalToolbar.AutoScrollMargin = CType(resources.GetObject("panLocalToolbar.AutoScrollMargin"), System.Drawing.Size)
        Me.panLocalToolbar.AutoScrollMinSize = CType(resources.GetObject("panLocalToolbar.AutoScrollMinSize"), System.Drawing.Size)
        Me.panLocalToolbar.BackgroundImage = CType(resources.GetObject("panLocalToolbar.BackgroundImage"), System.Drawing.Image)
        Me.panLocalToolbar.Controls.AddRange(New System.Windows.Forms.Control() {Me.butLocalExecuteXP, Me.butLocalMkdirXP, Me.butLocalRefreshXP, Me.butLocalUploadXP, Me.butLocalDeleteXP, Me.butLocalRenameXP})
        Me.panLocalToolbar.Dock = CType(resources.GetObject("panLocalToolbar.Dock"), System.Windows.Forms.DockStyle)
        Me.panLocalToolbar.Enabled = CType(resources.GetObject("panLocalToolbar.Enabled"), Boolean)
        Me.panLocalToolbar.Font = CType(resources.GetObject("panLocalToolbar.Font"), System.Drawing.Font)
        Me.panLocalToolbar.ImeMode = CType(resources.GetObject("panLocalToolbar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panLocalToolbar.Location = CType(resources.GetObject("panLocalToolbar.Location"), System.Drawing.Point)
        Me.panLocalToolbar.Name = "panLocalToolbar"
        Me.panLocalToolbar.RightToLeft = CType(resources.GetObject("panLocalToolbar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panLocalToolbar.Size = CType(resources.GetObject("panLocalToolbar.Size"), System.Drawing.Size)
        Me.panLocalToolbar.TabIndex = CType(resources.GetObject("panLocalToolbar.TabIndex"), Integer)
        Me.panLocalToolbar.Text = resources.GetString("panLocalToolbar.Text")
        Me.ToolTip.SetToolTip(Me.panLocalToolbar, resources.GetString("panLocalToolbar.ToolTip"))
        Me.panLocalToolbar.Visible = CType(resources.GetObject("panLocalToolbar.Visible"), Boolean)
        '
        'butLocalExecuteXP
        '
        Me.butLocalExecuteXP.AccessibleDescription = CType(resources.GetObject("butLocalExecuteXP.AccessibleDescription"), String)
        Me.butLocalExecuteXP.AccessibleName = CType(resources.GetObject("butLocalExecuteXP.AccessibleName"), String)
        Me.butLocalExecuteXP.Anchor = CType(resources.GetObject("butLocalExecuteXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butLocalExecuteXP.BackgroundImage = CType(resources.GetObject("butLocalExecuteXP.BackgroundImage"), System.Drawing.Image)
        Me.butLocalExecuteXP.Dock = CType(resources.GetObject("butLocalExecuteXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butLocalExecuteXP.Enabled = CType(resources.GetObject("butLocalExecuteXP.Enabled"), Boolean)
        Me.butLocalExecuteXP.Font = CType(resources.GetObject("butLocalExecuteXP.Font"), System.Drawing.Font)
        Me.butLocalExecuteXP.Image = CType(resources.GetObject("butLocalExecuteXP.Image"), System.Drawing.Image)
        Me.butLocalExecuteXP.ImageIndex = 11
        Me.butLocalExecuteXP.ImageList = Me.imgToolbars
        Me.butLocalExecuteXP.ImeMode = CType(resources.GetObject("butLocalExecuteXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butLocalExecuteXP.islarge = False
        Me.butLocalExecuteXP.Location = CType(resources.GetObject("butLocalExecuteXP.Location"), System.Drawing.Point)
        Me.butLocalExecuteXP.Name = "butLocalExecuteXP"
        Me.butLocalExecuteXP.RightToLeft = CType(resources.GetObject("butLocalExecuteXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butLocalExecuteXP.Size = CType(resources.GetObject("butLocalExecuteXP.Size"), System.Drawing.Size)
        Me.butLocalExecuteXP.SizeMode = CType(resources.GetObject("butLocalExecuteXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butLocalExecuteXP.TabIndex = CType(resources.GetObject("butLocalExecuteXP.TabIndex"), Integer)
        Me.butLocalExecuteXP.TabStop = False
        Me.butLocalExecuteXP.Text = resources.GetString("butLocalExecuteXP.Text")
        Me.ToolTip.SetToolTip(Me.butLocalExecuteXP, resources.GetString("butLocalExecuteXP.ToolTip"))
        Me.butLocalExecuteXP.Visible = CType(resources.GetObject("butLocalExecuteXP.Visible"), Boolean)
        '
        'butLocalMkdirXP
        '
        Me.butLocalMkdirXP.AccessibleDescription = CType(resources.GetObject("butLocalMkdirXP.AccessibleDescription"), String)
        Me.butLocalMkdirXP.AccessibleName = CType(resources.GetObject("butLocalMkdirXP.AccessibleName"), String)
        Me.butLocalMkdirXP.Anchor = CType(resources.GetObject("butLocalMkdirXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butLocalMkdirXP.BackgroundImage = CType(resources.GetObject("butLocalMkdirXP.BackgroundImage"), System.Drawing.Image)
        Me.butLocalMkdirXP.Dock = CType(resources.GetObject("butLocalMkdirXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butLocalMkdirXP.Enabled = CType(resources.GetObject("butLocalMkdirXP.Enabled"), Boolean)
        Me.butLocalMkdirXP.Font = CType(resources.GetObject("butLocalMkdirXP.Font"), System.Drawing.Font)
        Me.butLocalMkdirXP.Image = CType(resources.GetObject("butLocalMkdirXP.Image"), System.Drawing.Image)
        Me.butLocalMkdirXP.ImageIndex = 8
        Me.butLocalMkdirXP.ImageList = Me.imgToolbars
        Me.butLocalMkdirXP.ImeMode = CType(resources.GetObject("butLocalMkdirXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butLocalMkdirXP.islarge = False
        Me.butLocalMkdirXP.Location = CType(resources.GetObject("butLocalMkdirXP.Location"), System.Drawing.Point)
        Me.butLocalMkdirXP.Name = "butLocalMkdirXP"
        Me.butLocalMkdirXP.RightToLeft = CType(resources.GetObject("butLocalMkdirXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butLocalMkdirXP.Size = CType(resources.GetObject("butLocalMkdirXP.Size"), System.Drawing.Size)
        Me.butLocalMkdirXP.SizeMode = CType(resources.GetObject("butLocalMkdirXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butLocalMkdirXP.TabIndex = CType(resources.GetObject("butLocalMkdirXP.TabIndex"), Integer)
        Me.butLocalMkdirXP.TabStop = False
        Me.butLocalMkdirXP.Text = resources.GetString("butLocalMkdirXP.Text")
        Me.ToolTip.SetToolTip(Me.butLocalMkdirXP, resources.GetString("butLocalMkdirXP.ToolTip"))
        Me.butLocalMkdirXP.Visible = CType(resources.GetObject("butLocalMkdirXP.Visible"), Boolean)
        '
        'butLocalRefreshXP
        '
        Me.butLocalRefreshXP.AccessibleDescription = CType(resources.GetObject("butLocalRefreshXP.AccessibleDescription"), String)
        Me.butLocalRefreshXP.AccessibleName = CType(resources.GetObject("butLocalRefreshXP.AccessibleName"), String)
        Me.butLocalRefreshXP.Anchor = CType(resources.GetObject("butLocalRefreshXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butLocalRefreshXP.BackgroundImage = CType(resources.GetObject("butLocalRefreshXP.BackgroundImage"), System.Drawing.Image)
        Me.butLocalRefreshXP.Dock = CType(resources.GetObject("butLocalRefreshXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butLocalRefreshXP.Enabled = CType(resources.GetObject("butLocalRefreshXP.Enabled"), Boolean)
        Me.butLocalRefreshXP.Font = CType(resources.GetObject("butLocalRefreshXP.Font"), System.Drawing.Font)
        Me.butLocalRefreshXP.Image = CType(resources.GetObject("butLocalRefreshXP.Image"), System.Drawing.Image)
        Me.butLocalRefreshXP.ImageIndex = 6
        Me.butLocalRefreshXP.ImageList = Me.imgToolbars
        Me.butLocalRefreshXP.ImeMode = CType(resources.GetObject("butLocalRefreshXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butLocalRefreshXP.islarge = False
        Me.butLocalRefreshXP.Location = CType(resources.GetObject("butLocalRefreshXP.Location"), System.Drawing.Point)
        Me.butLocalRefreshXP.Name = "butLocalRefreshXP"
        Me.butLocalRefreshXP.RightToLeft = CType(resources.GetObject("butLocalRefreshXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butLocalRefreshXP.Size = CType(resources.GetObject("butLocalRefreshXP.Size"), System.Drawing.Size)
        Me.butLocalRefreshXP.SizeMode = CType(resources.GetObject("butLocalRefreshXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butLocalRefreshXP.TabIndex = CType(resources.GetObject("butLocalRefreshXP.TabIndex"), Integer)
        Me.butLocalRefreshXP.TabStop = False
        Me.butLocalRefreshXP.Text = resources.GetString("butLocalRefreshXP.Text")
        Me.ToolTip.SetToolTip(Me.butLocalRefreshXP, resources.GetString("butLocalRefreshXP.ToolTip"))
        Me.butLocalRefreshXP.Visible = CType(resources.GetObject("butLocalRefreshXP.Visible"), Boolean)
        '
        'butLocalUploadXP
        '
        Me.butLocalUploadXP.AccessibleDescription = CType(resources.GetObject("butLocalUploadXP.AccessibleDescription"), String)
        Me.butLocalUploadXP.AccessibleName = CType(resources.GetObject("butLocalUploadXP.AccessibleName"), String)
        Me.butLocalUploadXP.Anchor = CType(resources.GetObject("butLocalUploadXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butLocalUploadXP.BackgroundImage = CType(resources.GetObject("butLocalUploadXP.BackgroundImage"), System.Drawing.Image)
        Me.butLocalUploadXP.Dock = CType(resources.GetObject("butLocalUploadXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butLocalUploadXP.Enabled = CType(resources.GetObject("butLocalUploadXP.Enabled"), Boolean)
        Me.butLocalUploadXP.Font = CType(resources.GetObject("butLocalUploadXP.Font"), System.Drawing.Font)
        Me.butLocalUploadXP.Image = CType(resources.GetObject("butLocalUploadXP.Image"), System.Drawing.Image)
        Me.butLocalUploadXP.ImageIndex = 4
        Me.butLocalUploadXP.ImageList = Me.imgToolbars
        Me.butLocalUploadXP.ImeMode = CType(resources.GetObject("butLocalUploadXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butLocalUploadXP.islarge = False
        Me.butLocalUploadXP.Location = CType(resources.GetObject("butLocalUploadXP.Location"), System.Drawing.Point)
        Me.butLocalUploadXP.Name = "butLocalUploadXP"
        Me.butLocalUploadXP.RightToLeft = CType(resources.GetObject("butLocalUploadXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butLocalUploadXP.Size = CType(resources.GetObject("butLocalUploadXP.Size"), System.Drawing.Size)
        Me.butLocalUploadXP.SizeMode = CType(resources.GetObject("butLocalUploadXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butLocalUploadXP.TabIndex = CType(resources.GetObject("butLocalUploadXP.TabIndex"), Integer)
        Me.butLocalUploadXP.TabStop = False
        Me.butLocalUploadXP.Text = resources.GetString("butLocalUploadXP.Text")
        Me.ToolTip.SetToolTip(Me.butLocalUploadXP, resources.GetString("butLocalUploadXP.ToolTip"))
        Me.butLocalUploadXP.Visible = CType(resources.GetObject("butLocalUploadXP.Visible"), Boolean)
        '
        'butLocalDeleteXP
        '
        Me.butLocalDeleteXP.AccessibleDescription = CType(resources.GetObject("butLocalDeleteXP.AccessibleDescription"), String)
        Me.butLocalDeleteXP.AccessibleName = CType(resources.GetObject("butLocalDeleteXP.AccessibleName"), String)
        Me.butLocalDeleteXP.Anchor = CType(resources.GetObject("butLocalDeleteXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butLocalDeleteXP.BackgroundImage = CType(resources.GetObject("butLocalDeleteXP.BackgroundImage"), System.Drawing.Image)
        Me.butLocalDeleteXP.Dock = CType(resources.GetObject("butLocalDeleteXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butLocalDeleteXP.Enabled = CType(resources.GetObject("butLocalDeleteXP.Enabled"), Boolean)
        Me.butLocalDeleteXP.Font = CType(resources.GetObject("butLocalDeleteXP.Font"), System.Drawing.Font)
        Me.butLocalDeleteXP.Image = CType(resources.GetObject("butLocalDeleteXP.Image"), System.Drawing.Image)
        Me.butLocalDeleteXP.ImageIndex = 7
        Me.butLocalDeleteXP.ImageList = Me.imgToolbars
        Me.butLocalDeleteXP.ImeMode = CType(resources.GetObject("butLocalDeleteXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butLocalDeleteXP.islarge = False
        Me.butLocalDeleteXP.Location = CType(resources.GetObject("butLocalDeleteXP.Location"), System.Drawing.Point)
        Me.butLocalDeleteXP.Name = "butLocalDeleteXP"
        Me.butLocalDeleteXP.RightToLeft = CType(resources.GetObject("butLocalDeleteXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butLocalDeleteXP.Size = CType(resources.GetObject("butLocalDeleteXP.Size"), System.Drawing.Size)
        Me.butLocalDeleteXP.SizeMode = CType(resources.GetObject("butLocalDeleteXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butLocalDeleteXP.TabIndex = CType(resources.GetObject("butLocalDeleteXP.TabIndex"), Integer)
        Me.butLocalDeleteXP.TabStop = False
        Me.butLocalDeleteXP.Text = resources.GetString("butLocalDeleteXP.Text")
        Me.ToolTip.SetToolTip(Me.butLocalDeleteXP, resources.GetString("butLocalDeleteXP.ToolTip"))
        Me.butLocalDeleteXP.Visible = CType(resources.GetObject("butLocalDeleteXP.Visible"), Boolean)
        '
        'butLocalRenameXP
        '
        Me.butLocalRenameXP.AccessibleDescription = CType(resources.GetObject("butLocalRenameXP.AccessibleDescription"), String)
        Me.butLocalRenameXP.AccessibleName = CType(resources.GetObject("butLocalRenameXP.AccessibleName"), String)
        Me.butLocalRenameXP.Anchor = CType(resources.GetObject("butLocalRenameXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butLocalRenameXP.BackgroundImage = CType(resources.GetObject("butLocalRenameXP.BackgroundImage"), System.Drawing.Image)
        Me.butLocalRenameXP.Dock = CType(resources.GetObject("butLocalRenameXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butLocalRenameXP.Enabled = CType(resources.GetObject("butLocalRenameXP.Enabled"), Boolean)
        Me.butLocalRenameXP.Font = CType(resources.GetObject("butLocalRenameXP.Font"), System.Drawing.Font)
        Me.butLocalRenameXP.Image = CType(resources.GetObject("butLocalRenameXP.Image"), System.Drawing.Image)
        Me.butLocalRenameXP.ImageIndex = 9
        Me.butLocalRenameXP.ImageList = Me.imgToolbars
        Me.butLocalRenameXP.ImeMode = CType(resources.GetObject("butLocalRenameXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butLocalRenameXP.islarge = False
        Me.butLocalRenameXP.Location = CType(resources.GetObject("butLocalRenameXP.Location"), System.Drawing.Point)
        Me.butLocalRenameXP.Name = "butLocalRenameXP"
        Me.butLocalRenameXP.RightToLeft = CType(resources.GetObject("butLocalRenameXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butLocalRenameXP.Size = CType(resources.GetObject("butLocalRenameXP.Size"), System.Drawing.Size)
        Me.butLocalRenameXP.SizeMode = CType(resources.GetObject("butLocalRenameXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butLocalRenameXP.TabIndex = CType(resources.GetObject("butLocalRenameXP.TabIndex"), Integer)
        Me.butLocalRenameXP.TabStop = False
        Me.butLocalRenameXP.Text = resources.GetString("butLocalRenameXP.Text")
        Me.ToolTip.SetToolTip(Me.butLocalRenameXP, resources.GetString("butLocalRenameXP.ToolTip"))
        Me.butLocalRenameXP.Visible = CType(resources.GetObject("butLocalRenameXP.Visible"), Boolean)
        '
        'panRemoteToolbar
        '
        Me.panRemoteToolbar.AccessibleDescription = CType(resources.GetObject("panRemoteToolbar.AccessibleDescription"), String)
        Me.panRemoteToolbar.AccessibleName = CType(resources.GetObject("panRemoteToolbar.AccessibleName"), String)
        Me.panRemoteToolbar.Anchor = CType(resources.GetObject("panRemoteToolbar.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.panRemoteToolbar.AutoScroll = CType(resources.GetObject("panRemoteToolbar.AutoScroll"), Boolean)
        Me.panRemoteToolbar.AutoScrollMargin = CType(resources.GetObject("panRemoteToolbar.AutoScrollMargin"), System.Drawing.Size)
        Me.panRemoteToolbar.AutoScrollMinSize = CType(resources.GetObject("panRemoteToolbar.AutoScrollMinSize"), System.Drawing.Size)
        Me.panRemoteToolbar.BackgroundImage = CType(resources.GetObject("panRemoteToolbar.BackgroundImage"), System.Drawing.Image)
        Me.panRemoteToolbar.Controls.AddRange(New System.Windows.Forms.Control() {Me.butRemoteMkdirXP, Me.butRemoteRefreshXP, Me.butRemoteRenameXP, Me.butRemoteDeleteXP, Me.butRemoteDownloadXP, Me.butDisconnectXP, Me.butRemoteExecuteXP})
        Me.panRemoteToolbar.Dock = CType(resources.GetObject("panRemoteToolbar.Dock"), System.Windows.Forms.DockStyle)
        Me.panRemoteToolbar.Enabled = CType(resources.GetObject("panRemoteToolbar.Enabled"), Boolean)
        Me.panRemoteToolbar.Font = CType(resources.GetObject("panRemoteToolbar.Font"), System.Drawing.Font)
        Me.panRemoteToolbar.ImeMode = CType(resources.GetObject("panRemoteToolbar.ImeMode"), System.Windows.Forms.ImeMode)
        Me.panRemoteToolbar.Location = CType(resources.GetObject("panRemoteToolbar.Location"), System.Drawing.Point)
        Me.panRemoteToolbar.Name = "panRemoteToolbar"
        Me.panRemoteToolbar.RightToLeft = CType(resources.GetObject("panRemoteToolbar.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.panRemoteToolbar.Size = CType(resources.GetObject("panRemoteToolbar.Size"), System.Drawing.Size)
        Me.panRemoteToolbar.TabIndex = CType(resources.GetObject("panRemoteToolbar.TabIndex"), Integer)
        Me.panRemoteToolbar.Text = resources.GetString("panRemoteToolbar.Text")
        Me.ToolTip.SetToolTip(Me.panRemoteToolbar, resources.GetString("panRemoteToolbar.ToolTip"))
        Me.panRemoteToolbar.Visible = CType(resources.GetObject("panRemoteToolbar.Visible"), Boolean)
        '
        'butRemoteMkdirXP
        '
        Me.butRemoteMkdirXP.AccessibleDescription = CType(resources.GetObject("butRemoteMkdirXP.AccessibleDescription"), String)
        Me.butRemoteMkdirXP.AccessibleName = CType(resources.GetObject("butRemoteMkdirXP.AccessibleName"), String)
        Me.butRemoteMkdirXP.Anchor = CType(resources.GetObject("butRemoteMkdirXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butRemoteMkdirXP.BackgroundImage = CType(resources.GetObject("butRemoteMkdirXP.BackgroundImage"), System.Drawing.Image)
        Me.butRemoteMkdirXP.Dock = CType(resources.GetObject("butRemoteMkdirXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butRemoteMkdirXP.Enabled = CType(resources.GetObject("butRemoteMkdirXP.Enabled"), Boolean)
        Me.butRemoteMkdirXP.Font = CType(resources.GetObject("butRemoteMkdirXP.Font"), System.Drawing.Font)
        Me.butRemoteMkdirXP.Image = CType(resources.GetObject("butRemoteMkdirXP.Image"), System.Drawing.Image)
        Me.butRemoteMkdirXP.ImageIndex = 8
        Me.butRemoteMkdirXP.ImageList = Me.imgToolbars
        Me.butRemoteMkdirXP.ImeMode = CType(resources.GetObject("butRemoteMkdirXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butRemoteMkdirXP.islarge = False
        Me.butRemoteMkdirXP.Location = CType(resources.GetObject("butRemoteMkdirXP.Location"), System.Drawing.Point)
        Me.butRemoteMkdirXP.Name = "butRemoteMkdirXP"
        Me.butRemoteMkdirXP.RightToLeft = CType(resources.GetObject("butRemoteMkdirXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butRemoteMkdirXP.Size = CType(resources.GetObject("butRemoteMkdirXP.Size"), System.Drawing.Size)
        Me.butRemoteMkdirXP.SizeMode = CType(resources.GetObject("butRemoteMkdirXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butRemoteMkdirXP.TabIndex = CType(resources.GetObject("butRemoteMkdirXP.TabIndex"), Integer)
        Me.butRemoteMkdirXP.TabStop = False
        Me.butRemoteMkdirXP.Text = resources.GetString("butRemoteMkdirXP.Text")
        Me.ToolTip.SetToolTip(Me.butRemoteMkdirXP, resources.GetString("butRemoteMkdirXP.ToolTip"))
        Me.butRemoteMkdirXP.Visible = CType(resources.GetObject("butRemoteMkdirXP.Visible"), Boolean)
        '
        'butRemoteRefreshXP
        '
        Me.butRemoteRefreshXP.AccessibleDescription = CType(resources.GetObject("butRemoteRefreshXP.AccessibleDescription"), String)
        Me.butRemoteRefreshXP.AccessibleName = CType(resources.GetObject("butRemoteRefreshXP.AccessibleName"), String)
        Me.butRemoteRefreshXP.Anchor = CType(resources.GetObject("butRemoteRefreshXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butRemoteRefreshXP.BackgroundImage = CType(resources.GetObject("butRemoteRefreshXP.BackgroundImage"), System.Drawing.Image)
        Me.butRemoteRefreshXP.Dock = CType(resources.GetObject("butRemoteRefreshXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butRemoteRefreshXP.Enabled = CType(resources.GetObject("butRemoteRefreshXP.Enabled"), Boolean)
        Me.butRemoteRefreshXP.Font = CType(resources.GetObject("butRemoteRefreshXP.Font"), System.Drawing.Font)
        Me.butRemoteRefreshXP.Image = CType(resources.GetObject("butRemoteRefreshXP.Image"), System.Drawing.Image)
        Me.butRemoteRefreshXP.ImageIndex = 6
        Me.butRemoteRefreshXP.ImageList = Me.imgToolbars
        Me.butRemoteRefreshXP.ImeMode = CType(resources.GetObject("butRemoteRefreshXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butRemoteRefreshXP.islarge = False
        Me.butRemoteRefreshXP.Location = CType(resources.GetObject("butRemoteRefreshXP.Location"), System.Drawing.Point)
        Me.butRemoteRefreshXP.Name = "butRemoteRefreshXP"
        Me.butRemoteRefreshXP.RightToLeft = CType(resources.GetObject("butRemoteRefreshXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butRemoteRefreshXP.Size = CType(resources.GetObject("butRemoteRefreshXP.Size"), System.Drawing.Size)
        Me.butRemoteRefreshXP.SizeMode = CType(resources.GetObject("butRemoteRefreshXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butRemoteRefreshXP.TabIndex = CType(resources.GetObject("butRemoteRefreshXP.TabIndex"), Integer)
        Me.butRemoteRefreshXP.TabStop = False
        Me.butRemoteRefreshXP.Text = resources.GetString("butRemoteRefreshXP.Text")
        Me.ToolTip.SetToolTip(Me.butRemoteRefreshXP, resources.GetString("butRemoteRefreshXP.ToolTip"))
        Me.butRemoteRefreshXP.Visible = CType(resources.GetObject("butRemoteRefreshXP.Visible"), Boolean)
        '
        'butRemoteRenameXP
        '
        Me.butRemoteRenameXP.AccessibleDescription = CType(resources.GetObject("butRemoteRenameXP.AccessibleDescription"), String)
        Me.butRemoteRenameXP.AccessibleName = CType(resources.GetObject("butRemoteRenameXP.AccessibleName"), String)
        Me.butRemoteRenameXP.Anchor = CType(resources.GetObject("butRemoteRenameXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butRemoteRenameXP.BackgroundImage = CType(resources.GetObject("butRemoteRenameXP.BackgroundImage"), System.Drawing.Image)
        Me.butRemoteRenameXP.Dock = CType(resources.GetObject("butRemoteRenameXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butRemoteRenameXP.Enabled = CType(resources.GetObject("butRemoteRenameXP.Enabled"), Boolean)
        Me.butRemoteRenameXP.Font = CType(resources.GetObject("butRemoteRenameXP.Font"), System.Drawing.Font)
        Me.butRemoteRenameXP.Image = CType(resources.GetObject("butRemoteRenameXP.Image"), System.Drawing.Image)
        Me.butRemoteRenameXP.ImageIndex = 9
        Me.butRemoteRenameXP.ImageList = Me.imgToolbars
        Me.butRemoteRenameXP.ImeMode = CType(resources.GetObject("butRemoteRenameXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butRemoteRenameXP.islarge = False
        Me.butRemoteRenameXP.Location = CType(resources.GetObject("butRemoteRenameXP.Location"), System.Drawing.Point)
        Me.butRemoteRenameXP.Name = "butRemoteRenameXP"
        Me.butRemoteRenameXP.RightToLeft = CType(resources.GetObject("butRemoteRenameXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butRemoteRenameXP.Size = CType(resources.GetObject("butRemoteRenameXP.Size"), System.Drawing.Size)
        Me.butRemoteRenameXP.SizeMode = CType(resources.GetObject("butRemoteRenameXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butRemoteRenameXP.TabIndex = CType(resources.GetObject("butRemoteRenameXP.TabIndex"), Integer)
        Me.butRemoteRenameXP.TabStop = False
        Me.butRemoteRenameXP.Text = resources.GetString("butRemoteRenameXP.Text")
        Me.ToolTip.SetToolTip(Me.butRemoteRenameXP, resources.GetString("butRemoteRenameXP.ToolTip"))
        Me.butRemoteRenameXP.Visible = CType(resources.GetObject("butRemoteRenameXP.Visible"), Boolean)
        '
        'butRemoteDeleteXP
        '
        Me.butRemoteDeleteXP.AccessibleDescription = CType(resources.GetObject("butRemoteDeleteXP.AccessibleDescription"), String)
        Me.butRemoteDeleteXP.AccessibleName = CType(resources.GetObject("butRemoteDeleteXP.AccessibleName"), String)
        Me.butRemoteDeleteXP.Anchor = CType(resources.GetObject("butRemoteDeleteXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butRemoteDeleteXP.BackgroundImage = CType(resources.GetObject("butRemoteDeleteXP.BackgroundImage"), System.Drawing.Image)
        Me.butRemoteDeleteXP.Dock = CType(resources.GetObject("butRemoteDeleteXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butRemoteDeleteXP.Enabled = CType(resources.GetObject("butRemoteDeleteXP.Enabled"), Boolean)
        Me.butRemoteDeleteXP.Font = CType(resources.GetObject("butRemoteDeleteXP.Font"), System.Drawing.Font)
        Me.butRemoteDeleteXP.Image = CType(resources.GetObject("butRemoteDeleteXP.Image"), System.Drawing.Image)
        Me.butRemoteDeleteXP.ImageIndex = 7
        Me.butRemoteDeleteXP.ImageList = Me.imgToolbars
        Me.butRemoteDeleteXP.ImeMode = CType(resources.GetObject("butRemoteDeleteXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butRemoteDeleteXP.islarge = False
        Me.butRemoteDeleteXP.Location = CType(resources.GetObject("butRemoteDeleteXP.Location"), System.Drawing.Point)
        Me.butRemoteDeleteXP.Name = "butRemoteDeleteXP"
        Me.butRemoteDeleteXP.RightToLeft = CType(resources.GetObject("butRemoteDeleteXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butRemoteDeleteXP.Size = CType(resources.GetObject("butRemoteDeleteXP.Size"), System.Drawing.Size)
        Me.butRemoteDeleteXP.SizeMode = CType(resources.GetObject("butRemoteDeleteXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butRemoteDeleteXP.TabIndex = CType(resources.GetObject("butRemoteDeleteXP.TabIndex"), Integer)
        Me.butRemoteDeleteXP.TabStop = False
        Me.butRemoteDeleteXP.Text = resources.GetString("butRemoteDeleteXP.Text")
        Me.ToolTip.SetToolTip(Me.butRemoteDeleteXP, resources.GetString("butRemoteDeleteXP.ToolTip"))
        Me.butRemoteDeleteXP.Visible = CType(resources.GetObject("butRemoteDeleteXP.Visible"), Boolean)
        '
        'butRemoteDownloadXP
        '
        Me.butRemoteDownloadXP.AccessibleDescription = CType(resources.GetObject("butRemoteDownloadXP.AccessibleDescription"), String)
        Me.butRemoteDownloadXP.AccessibleName = CType(resources.GetObject("butRemoteDownloadXP.AccessibleName"), String)
        Me.butRemoteDownloadXP.Anchor = CType(resources.GetObject("butRemoteDownloadXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butRemoteDownloadXP.BackgroundImage = CType(resources.GetObject("butRemoteDownloadXP.BackgroundImage"), System.Drawing.Image)
        Me.butRemoteDownloadXP.Dock = CType(resources.GetObject("butRemoteDownloadXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butRemoteDownloadXP.Enabled = CType(resources.GetObject("butRemoteDownloadXP.Enabled"), Boolean)
        Me.butRemoteDownloadXP.Font = CType(resources.GetObject("butRemoteDownloadXP.Font"), System.Drawing.Font)
        Me.butRemoteDownloadXP.Image = CType(resources.GetObject("butRemoteDownloadXP.Image"), System.Drawing.Image)
        Me.butRemoteDownloadXP.ImageIndex = 5
        Me.butRemoteDownloadXP.ImageList = Me.imgToolbars
        Me.butRemoteDownloadXP.ImeMode = CType(resources.GetObject("butRemoteDownloadXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butRemoteDownloadXP.islarge = False
        Me.butRemoteDownloadXP.Location = CType(resources.GetObject("butRemoteDownloadXP.Location"), System.Drawing.Point)
        Me.butRemoteDownloadXP.Name = "butRemoteDownloadXP"
        Me.butRemoteDownloadXP.RightToLeft = CType(resources.GetObject("butRemoteDownloadXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butRemoteDownloadXP.Size = CType(resources.GetObject("butRemoteDownloadXP.Size"), System.Drawing.Size)
        Me.butRemoteDownloadXP.SizeMode = CType(resources.GetObject("butRemoteDownloadXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butRemoteDownloadXP.TabIndex = CType(resources.GetObject("butRemoteDownloadXP.TabIndex"), Integer)
        Me.butRemoteDownloadXP.TabStop = False
        Me.butRemoteDownloadXP.Text = resources.GetString("butRemoteDownloadXP.Text")
        Me.ToolTip.SetToolTip(Me.butRemoteDownloadXP, resources.GetString("butRemoteDownloadXP.ToolTip"))
        Me.butRemoteDownloadXP.Visible = CType(resources.GetObject("butRemoteDownloadXP.Visible"), Boolean)
        '
        'butDisconnectXP
        '
        Me.butDisconnectXP.AccessibleDescription = CType(resources.GetObject("butDisconnectXP.AccessibleDescription"), String)
        Me.butDisconnectXP.AccessibleName = CType(resources.GetObject("butDisconnectXP.AccessibleName"), String)
        Me.butDisconnectXP.Anchor = CType(resources.GetObject("butDisconnectXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butDisconnectXP.BackgroundImage = CType(resources.GetObject("butDisconnectXP.BackgroundImage"), System.Drawing.Image)
        Me.butDisconnectXP.Dock = CType(resources.GetObject("butDisconnectXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butDisconnectXP.Enabled = CType(resources.GetObject("butDisconnectXP.Enabled"), Boolean)
        Me.butDisconnectXP.Font = CType(resources.GetObject("butDisconnectXP.Font"), System.Drawing.Font)
        Me.butDisconnectXP.Image = CType(resources.GetObject("butDisconnectXP.Image"), System.Drawing.Image)
        Me.butDisconnectXP.ImageIndex = 0
        Me.butDisconnectXP.ImageList = Me.imgToolbars
        Me.butDisconnectXP.ImeMode = CType(resources.GetObject("butDisconnectXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butDisconnectXP.islarge = False
        Me.butDisconnectXP.Location = CType(resources.GetObject("butDisconnectXP.Location"), System.Drawing.Point)
        Me.butDisconnectXP.Name = "butDisconnectXP"
        Me.butDisconnectXP.RightToLeft = CType(resources.GetObject("butDisconnectXP.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.butDisconnectXP.Size = CType(resources.GetObject("butDisconnectXP.Size"), System.Drawing.Size)
        Me.butDisconnectXP.SizeMode = CType(resources.GetObject("butDisconnectXP.SizeMode"), System.Windows.Forms.PictureBoxSizeMode)
        Me.butDisconnectXP.TabIndex = CType(resources.GetObject("butDisconnectXP.TabIndex"), Integer)
        Me.butDisconnectXP.TabStop = False
        Me.butDisconnectXP.Text = resources.GetString("butDisconnectXP.Text")
        Me.ToolTip.SetToolTip(Me.butDisconnectXP, resources.GetString("butDisconnectXP.ToolTip"))
        Me.butDisconnectXP.Visible = CType(resources.GetObject("butDisconnectXP.Visible"), Boolean)
        '
        'butRemoteExecuteXP
        '
        Me.butRemoteExecuteXP.AccessibleDescription = CType(resources.GetObject("butRemoteExecuteXP.AccessibleDescription"), String)
        Me.butRemoteExecuteXP.AccessibleName = CType(resources.GetObject("butRemoteExecuteXP.AccessibleName"), String)
        Me.butRemoteExecuteXP.Anchor = CType(resources.GetObject("butRemoteExecuteXP.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.butRemoteExecuteXP.BackgroundImage = CType(resources.GetObject("butRemoteExecuteXP.BackgroundImage"), System.Drawing.Image)
        Me.butRemoteExecuteXP.Dock = CType(resources.GetObject("butRemoteExecuteXP.Dock"), System.Windows.Forms.DockStyle)
        Me.butRemoteExecuteXP.Enabled = CType(resources.GetObject("butRemoteExecuteXP.Enabled"), Boolean)
        Me.butRemoteExecuteXP.Font = CType(resources.GetObject("butRemoteExecuteXP.Font"), System.Drawing.Font)
        Me.butRemoteExecuteXP.Image = CType(resources.GetObject("butRemoteExecuteXP.Image"), System.Drawing.Image)
        Me.butRemoteExecuteXP.ImageIndex = 11
        Me.butRemoteExecuteXP.ImageList = Me.imgToolbars
        Me.butRemoteExecuteXP.ImeMode = CType(resources.GetObject("butRemoteExecuteXP.ImeMode"), System.Windows.Forms.ImeMode)
        Me.butRemoteExecuteXP.islarge = False

    End Sub


End Class
