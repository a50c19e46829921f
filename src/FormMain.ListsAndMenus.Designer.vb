Partial Public Class FormMain
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormMain))
        Me.AxXceedFtp1 = New AxXceedFtpLib.AxXceedFtp
        Me.lvwLocal = New System.Windows.Forms.ListView
        Me.ColumnLocalFile = New System.Windows.Forms.ColumnHeader
        Me.ColumnLocalSize = New System.Windows.Forms.ColumnHeader
        Me.ColumnLocalType = New System.Windows.Forms.ColumnHeader
        Me.ColumnLocalDate = New System.Windows.Forms.ColumnHeader
        Me.mnuLocalFiles = New System.Windows.Forms.ContextMenu
        Me.mnuLocalUpload = New System.Windows.Forms.MenuItem
        Me.mnuActionsSeparator = New System.Windows.Forms.MenuItem
        Me.mnuLocalOpen = New System.Windows.Forms.MenuItem
        Me.MenuItem4 = New System.Windows.Forms.MenuItem
        Me.mnuLocalSelectAll = New System.Windows.Forms.MenuItem
        Me.mnuLocalDelete = New System.Windows.Forms.MenuItem
        Me.mnuLocalRename = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.mnuLocalRefresh = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.mnuLocalMkdir = New System.Windows.Forms.MenuItem
        Me.lvwRemote = New System.Windows.Forms.ListView
        Me.ColumnRemoteFile = New System.Windows.Forms.ColumnHeader
        Me.ColumnRemoteSize = New System.Windows.Forms.ColumnHeader
        Me.ColumnRemoteType = New System.Windows.Forms.ColumnHeader
        Me.ColumnRemoteDate = New System.Windows.Forms.ColumnHeader
        Me.mnuRemoteFiles = New System.Windows.Forms.ContextMenu
        Me.mnuRemoteDownload = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.mnuRemoteOpen = New System.Windows.Forms.MenuItem
        Me.mnuActionsSepRemote = New System.Windows.Forms.MenuItem
        Me.mnuRemoteSelectAll = New System.Windows.Forms.MenuItem
        Me.mnuRemoteDelete = New System.Windows.Forms.MenuItem
        Me.mnuRemoteRename = New System.Windows.Forms.MenuItem
        Me.mnuRemoteDeleteOlder = New System.Windows.Forms.MenuItem
        Me.MenuItem7 = New System.Windows.Forms.MenuItem
        Me.mnuRemoteRefresh = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.mnuRemoteMkdir = New System.Windows.Forms.MenuItem
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.mnuRemoteGoto = New System.Windows.Forms.MenuItem
        Me.StatusBar1 = New System.Windows.Forms.StatusBar
        Me.StatusBarPanel1 = New System.Windows.Forms.StatusBarPanel
        Me.StatusBarPanel2 = New System.Windows.Forms.StatusBarPanel
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.mnuFileQuit = New System.Windows.Forms.MenuItem
        Me.MenuItem10 = New System.Windows.Forms.MenuItem
        Me.mnuConnectionConnect = New System.Windows.Forms.MenuItem
        Me.MenuItem15 = New System.Windows.Forms.MenuItem
        Me.mnuConnectionAdd = New System.Windows.Forms.MenuItem
        Me.mnuConnectionRemove = New System.Windows.Forms.MenuItem
        Me.MenuItem16 = New System.Windows.Forms.MenuItem
        Me.mnuConnectionProperties = New System.Windows.Forms.MenuItem
        Me.MenuItem14 = New System.Windows.Forms.MenuItem
        Me.mnuUploadSite = New System.Windows.Forms.MenuItem
        Me.mnuCleanSite = New System.Windows.Forms.MenuItem
        Me.MenuItem9 = New System.Windows.Forms.MenuItem
        Me.mnuToolsOptions = New System.Windows.Forms.MenuItem
        Me.MenuItem11 = New System.Windows.Forms.MenuItem
        Me.mnuHelpTopics = New System.Windows.Forms.MenuItem
        Me.mnuHelpAbout = New System.Windows.Forms.MenuItem
        Me.imgToolbars = New System.Windows.Forms.ImageList(Me.components)
        Me.mnuConnections = New System.Windows.Forms.ContextMenu
        Me.mnuConnect = New System.Windows.Forms.MenuItem
        Me.MenuItem19 = New System.Windows.Forms.MenuItem
        Me.mnuNewConnection = New System.Windows.Forms.MenuItem
        Me.mnuDeleteConnection = New System.Windows.Forms.MenuItem
        Me.MenuItem12 = New System.Windows.Forms.MenuItem
        Me.mnuPropertiesConnection = New System.Windows.Forms.MenuItem
        Me.panLocalToolbar = New System.Windows.Forms.Panel
        Me.butLocalExecuteXP = New LMSystemCombo.LMButtonXP
        Me.butLocalMkdirXP = New LMSystemCombo.LMButtonXP
        Me.butLocalRefreshXP = New LMSystemCombo.LMButtonXP
        Me.butLocalUploadXP = New LMSystemCombo.LMButtonXP
        Me.butLocalDeleteXP = New LMSystemCombo.LMButtonXP
        Me.butLocalRenameXP = New LMSystemCombo.LMButtonXP
        Me.panRemoteToolbar = New System.Windows.Forms.Panel
        Me.butRemoteMkdirXP = New LMSystemCombo.LMButtonXP
        Me.butRemoteRefreshXP = New LMSystemCombo.LMButtonXP
        Me.butRemoteRenameXP = New LMSystemCombo.LMButtonXP
        Me.butRemoteDeleteXP = New LMSystemCombo.LMButtonXP
        Me.butRemoteDownloadXP = New LMSystemCombo.LMButtonXP
        Me.butDisconnectXP = New LMSystemCombo.LMButtonXP
        Me.butRemoteExecuteXP = New LMSystemCombo.LMButtonXP
        Me.butRemoteAbortXP = New LMSystemCombo.LMButtonXP
        Me.panConnectionToolbar = New System.Windows.Forms.Panel
        Me.butConPropertiesXP = New LMSystemCombo.LMButtonXP
        Me.butConDeleteXP = New LMSystemCombo.LMButtonXP
        Me.butConAddXP = New LMSystemCombo.LMButtonXP
        Me.butConConnectXP = New LMSystemCombo.LMButtonXP
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.LmSystemCombo1 = New LMSystemCombo.LMSystemCombo
        Me.cboRemoteDir = New System.Windows.Forms.ComboBox
        Me.butUpDirXP = New LMSystemCombo.LMButtonXP
        Me.butUpDirRemoteXP = New LMSystemCombo.LMButtonXP
        Me.butUploadXP = New LMSystemCombo.LMButtonXP
        Me.butDownloadXP = New LMSystemCombo.LMButtonXP
        Me.pbLocalStyleListXP = New LMSystemCombo.LMButtonXP
        Me.ImageListView = New System.Windows.Forms.ImageList(Me.components)
        Me.pbRemoteStyleListXP = New LMSystemCombo.LMButtonXP
        Me.panLocal = New System.Windows.Forms.Panel
        Me.panLocalTop = New System.Windows.Forms.Panel
        Me.panLocalSubTop1 = New System.Windows.Forms.Panel
        Me.panLocalSubTop2 = New System.Windows.Forms.Panel
        Me.panLocalBottom = New System.Windows.Forms.Panel
        Me.Splitter1 = New System.Windows.Forms.Splitter
        Me.panRemote = New System.Windows.Forms.Panel
        Me.panRemoteTop = New System.Windows.Forms.Panel
        Me.panRemoteSubTop1 = New System.Windows.Forms.Panel
        Me.panRemoteSubTop2 = New System.Windows.Forms.Panel
        Me.panRemoteBottom = New System.Windows.Forms.Panel
        Me.panRemoteLeft = New System.Windows.Forms.Panel
        Me.panRemoteToolbarMiddle = New System.Windows.Forms.Panel
        Me.mnuLocalStyleList = New System.Windows.Forms.ContextMenu
        Me.mnuLocalLargeIcons = New System.Windows.Forms.MenuItem
        Me.mnuLocalSmallIcons = New System.Windows.Forms.MenuItem
        Me.mnuLocalList = New System.Windows.Forms.MenuItem
        Me.mnuLocalDetails = New System.Windows.Forms.MenuItem
        Me.mnuRemoteStyleList = New System.Windows.Forms.ContextMenu
        Me.mnuRemoteLargeIcons = New System.Windows.Forms.MenuItem
        Me.mnuRemoteSmallIcons = New System.Windows.Forms.MenuItem
        Me.mnuRemoteList = New System.Windows.Forms.MenuItem
        Me.mnuRemoteDetails = New System.Windows.Forms.MenuItem
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.TimerRemoteDrop = New System.Windows.Forms.Timer(Me.components)
        Me.TimerRefreshRemote = New System.Windows.Forms.Timer(Me.components)
        CType(Me.AxXceedFtp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusBarPanel2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.panLocalToolbar.SuspendLayout()
        Me.panRemoteToolbar.SuspendLayout()
        Me.panConnectionToolbar.SuspendLayout()
        Me.panLocal.SuspendLayout()
        Me.panLocalTop.SuspendLayout()
        Me.panLocalSubTop1.SuspendLayout()
        Me.panLocalSubTop2.SuspendLayout()
        Me.panLocalBottom.SuspendLayout()
        Me.panRemote.SuspendLayout()
        Me.panRemoteTop.SuspendLayout()
        Me.panRemoteSubTop1.SuspendLayout()
        Me.panRemoteSubTop2.SuspendLayout()
        Me.panRemoteBottom.SuspendLayout()
        Me.panRemoteLeft.SuspendLayout()
        Me.panRemoteToolbarMiddle.SuspendLayout()
        Me.SuspendLayout()
        '
        'AxXceedFtp1
        '
        Me.AxXceedFtp1.AccessibleDescription = CType(resources.GetObject("AxXceedFtp1.AccessibleDescription"), String)
        Me.AxXceedFtp1.AccessibleName = CType(resources.GetObject("AxXceedFtp1.AccessibleName"), String)
        Me.AxXceedFtp1.Anchor = CType(resources.GetObject("AxXceedFtp1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.AxXceedFtp1.BackgroundImage = CType(resources.GetObject("AxXceedFtp1.BackgroundImage"), System.Drawing.Image)
        Me.AxXceedFtp1.Dock = CType(resources.GetObject("AxXceedFtp1.Dock"), System.Windows.Forms.DockStyle)
        Me.AxXceedFtp1.Enabled = CType(resources.GetObject("AxXceedFtp1.Enabled"), Boolean)
        Me.AxXceedFtp1.Font = CType(resources.GetObject("AxXceedFtp1.Font"), System.Drawing.Font)
        Me.AxXceedFtp1.ImeMode = CType(resources.GetObject("AxXceedFtp1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.AxXceedFtp1.Location = CType(resources.GetObject("AxXceedFtp1.Location"), System.Drawing.Point)
        Me.AxXceedFtp1.Name = "AxXceedFtp1"
        Me.AxXceedFtp1.OcxState = CType(resources.GetObject("AxXceedFtp1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxXceedFtp1.RightToLeft = CType(resources.GetObject("AxXceedFtp1.RightToLeft"), Boolean)
        Me.AxXceedFtp1.Size = CType(resources.GetObject("AxXceedFtp1.Size"), System.Drawing.Size)
        Me.AxXceedFtp1.TabIndex = CType(resources.GetObject("AxXceedFtp1.TabIndex"), Integer)
        Me.AxXceedFtp1.Text = resources.GetString("AxXceedFtp1.Text")
        Me.ToolTip.SetToolTip(Me.AxXceedFtp1, resources.GetString("AxXceedFtp1.ToolTip"))
        Me.AxXceedFtp1.Visible = CType(resources.GetObject("AxXceedFtp1.Visible"), Boolean)
        '
        'lvwLocal
        '
        Me.lvwLocal.AccessibleDescription = CType(resources.GetObject("lvwLocal.AccessibleDescription"), String)
        Me.lvwLocal.AccessibleName = CType(resources.GetObject("lvwLocal.AccessibleName"), String)
        Me.lvwLocal.Alignment = CType(resources.GetObject("lvwLocal.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lvwLocal.AllowDrop = True
        Me.lvwLocal.Anchor = CType(resources.GetObject("lvwLocal.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvwLocal.BackgroundImage = CType(resources.GetObject("lvwLocal.BackgroundImage"), System.Drawing.Image)
        Me.lvwLocal.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnLocalFile, Me.ColumnLocalSize, Me.ColumnLocalType, Me.ColumnLocalDate})
        Me.lvwLocal.ContextMenu = Me.mnuLocalFiles
        Me.lvwLocal.Dock = CType(resources.GetObject("lvwLocal.Dock"), System.Windows.Forms.DockStyle)
        Me.lvwLocal.Enabled = CType(resources.GetObject("lvwLocal.Enabled"), Boolean)
        Me.lvwLocal.Font = CType(resources.GetObject("lvwLocal.Font"), System.Drawing.Font)
        Me.lvwLocal.FullRowSelect = True
        Me.lvwLocal.HideSelection = False
        Me.lvwLocal.ImeMode = CType(resources.GetObject("lvwLocal.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lvwLocal.LabelEdit = False
        Me.lvwLocal.LabelWrap = CType(resources.GetObject("lvwLocal.LabelWrap"), Boolean)
        Me.lvwLocal.Location = CType(resources.GetObject("lvwLocal.Location"), System.Drawing.Point)
        Me.lvwLocal.Name = "lvwLocal"
        Me.lvwLocal.RightToLeft = CType(resources.GetObject("lvwLocal.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lvwLocal.Size = CType(resources.GetObject("lvwLocal.Size"), System.Drawing.Size)
        Me.lvwLocal.TabIndex = CType(resources.GetObject("lvwLocal.TabIndex"), Integer)
        Me.lvwLocal.Text = resources.GetString("lvwLocal.Text")
        Me.ToolTip.SetToolTip(Me.lvwLocal, resources.GetString("lvwLocal.ToolTip"))
        Me.lvwLocal.View = System.Windows.Forms.View.Details
        Me.lvwLocal.Visible = CType(resources.GetObject("lvwLocal.Visible"), Boolean)
        '
        'ColumnLocalFile
        '
        Me.ColumnLocalFile.Text = resources.GetString("ColumnLocalFile.Text")
        Me.ColumnLocalFile.TextAlign = CType(resources.GetObject("ColumnLocalFile.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnLocalFile.Width = CType(resources.GetObject("ColumnLocalFile.Width"), Integer)
        '
        'ColumnLocalSize
        '
        Me.ColumnLocalSize.Text = resources.GetString("ColumnLocalSize.Text")
        Me.ColumnLocalSize.TextAlign = CType(resources.GetObject("ColumnLocalSize.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnLocalSize.Width = CType(resources.GetObject("ColumnLocalSize.Width"), Integer)
        '
        'ColumnLocalType
        '
        Me.ColumnLocalType.Text = resources.GetString("ColumnLocalType.Text")
        Me.ColumnLocalType.TextAlign = CType(resources.GetObject("ColumnLocalType.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnLocalType.Width = CType(resources.GetObject("ColumnLocalType.Width"), Integer)
        '
        'ColumnLocalDate
        '
        Me.ColumnLocalDate.Text = resources.GetString("ColumnLocalDate.Text")
        Me.ColumnLocalDate.TextAlign = CType(resources.GetObject("ColumnLocalDate.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnLocalDate.Width = CType(resources.GetObject("ColumnLocalDate.Width"), Integer)
        '
        'mnuLocalFiles
        '
        Me.mnuLocalFiles.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuLocalUpload, Me.mnuActionsSeparator, Me.mnuLocalOpen, Me.MenuItem4, Me.mnuLocalSelectAll, Me.mnuLocalDelete, Me.mnuLocalRename, Me.MenuItem2, Me.mnuLocalRefresh, Me.MenuItem3, Me.mnuLocalMkdir})
        Me.mnuLocalFiles.RightToLeft = CType(resources.GetObject("mnuLocalFiles.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuLocalUpload
        '
        Me.mnuLocalUpload.Enabled = CType(resources.GetObject("mnuLocalUpload.Enabled"), Boolean)
        Me.mnuLocalUpload.Index = 0
        Me.mnuLocalUpload.Shortcut = CType(resources.GetObject("mnuLocalUpload.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuLocalUpload.ShowShortcut = CType(resources.GetObject("mnuLocalUpload.ShowShortcut"), Boolean)
        Me.mnuLocalUpload.Text = resources.GetString("mnuLocalUpload.Text")
        Me.mnuLocalUpload.Visible = CType(resources.GetObject("mnuLocalUpload.Visible"), Boolean)
        '
        'mnuActionsSeparator
        '
        Me.mnuActionsSeparator.Enabled = CType(resources.GetObject("mnuActionsSeparator.Enabled"), Boolean)
        Me.mnuActionsSeparator.Index = 1
        Me.mnuActionsSeparator.Shortcut = CType(resources.GetObject("mnuActionsSeparator.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuActionsSeparator.ShowShortcut = CType(resources.GetObject("mnuActionsSeparator.ShowShortcut"), Boolean)
        Me.mnuActionsSeparator.Text = resources.GetString("mnuActionsSeparator.Text")
        Me.mnuActionsSeparator.Visible = CType(resources.GetObject("mnuActionsSeparator.Visible"), Boolean)
        '
        'mnuLocalOpen
        '
        Me.mnuLocalOpen.Enabled = CType(resources.GetObject("mnuLocalOpen.Enabled"), Boolean)
        Me.mnuLocalOpen.Index = 2
        Me.mnuLocalOpen.Shortcut = CType(resources.GetObject("mnuLocalOpen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuLocalOpen.ShowShortcut = CType(resources.GetObject("mnuLocalOpen.ShowShortcut"), Boolean)
        Me.mnuLocalOpen.Text = resources.GetString("mnuLocalOpen.Text")
        Me.mnuLocalOpen.Visible = CType(resources.GetObject("mnuLocalOpen.Visible"), Boolean)
        '
        'MenuItem4
        '
        Me.MenuItem4.Enabled = CType(resources.GetObject("MenuItem4.Enabled"), Boolean)
        Me.MenuItem4.Index = 3
        Me.MenuItem4.Shortcut = CType(resources.GetObject("MenuItem4.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem4.ShowShortcut = CType(resources.GetObject("MenuItem4.ShowShortcut"), Boolean)
        Me.MenuItem4.Text = resources.GetString("MenuItem4.Text")
        Me.MenuItem4.Visible = CType(resources.GetObject("MenuItem4.Visible"), Boolean)
        '
        'mnuLocalSelectAll
        '
        Me.mnuLocalSelectAll.Enabled = CType(resources.GetObject("mnuLocalSelectAll.Enabled"), Boolean)
        Me.mnuLocalSelectAll.Index = 4
        Me.mnuLocalSelectAll.Shortcut = CType(resources.GetObject("mnuLocalSelectAll.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuLocalSelectAll.ShowShortcut = CType(resources.GetObject("mnuLocalSelectAll.ShowShortcut"), Boolean)
        Me.mnuLocalSelectAll.Text = resources.GetString("mnuLocalSelectAll.Text")
        Me.mnuLocalSelectAll.Visible = CType(resources.GetObject("mnuLocalSelectAll.Visible"), Boolean)
        '
        'mnuLocalDelete
        '
        Me.mnuLocalDelete.Enabled = CType(resources.GetObject("mnuLocalDelete.Enabled"), Boolean)
        Me.mnuLocalDelete.Index = 5
        Me.mnuLocalDelete.Shortcut = CType(resources.GetObject("mnuLocalDelete.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuLocalDelete.ShowShortcut = CType(resources.GetObject("mnuLocalDelete.ShowShortcut"), Boolean)
        Me.mnuLocalDelete.Text = resources.GetString("mnuLocalDelete.Text")
        Me.mnuLocalDelete.Visible = CType(resources.GetObject("mnuLocalDelete.Visible"), Boolean)
        '
        'mnuLocalRename
        '
        Me.mnuLocalRename.Enabled = CType(resources.GetObject("mnuLocalRename.Enabled"), Boolean)
        Me.mnuLocalRename.Index = 6
        Me.mnuLocalRename.Shortcut = CType(resources.GetObject("mnuLocalRename.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuLocalRename.ShowShortcut = CType(resources.GetObject("mnuLocalRename.ShowShortcut"), Boolean)
        Me.mnuLocalRename.Text = resources.GetString("mnuLocalRename.Text")
        Me.mnuLocalRename.Visible = CType(resources.GetObject("mnuLocalRename.Visible"), Boolean)
        '
        'MenuItem2
        '
        Me.MenuItem2.Enabled = CType(resources.GetObject("MenuItem2.Enabled"), Boolean)
        Me.MenuItem2.Index = 7
        Me.MenuItem2.Shortcut = CType(resources.GetObject("MenuItem2.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem2.ShowShortcut = CType(resources.GetObject("MenuItem2.ShowShortcut"), Boolean)
        Me.MenuItem2.Text = resources.GetString("MenuItem2.Text")
        Me.MenuItem2.Visible = CType(resources.GetObject("MenuItem2.Visible"), Boolean)
        '
        'mnuLocalRefresh
        '
        Me.mnuLocalRefresh.Enabled = CType(resources.GetObject("mnuLocalRefresh.Enabled"), Boolean)
        Me.mnuLocalRefresh.Index = 8
        Me.mnuLocalRefresh.Shortcut = CType(resources.GetObject("mnuLocalRefresh.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuLocalRefresh.ShowShortcut = CType(resources.GetObject("mnuLocalRefresh.ShowShortcut"), Boolean)
        Me.mnuLocalRefresh.Text = resources.GetString("mnuLocalRefresh.Text")
        Me.mnuLocalRefresh.Visible = CType(resources.GetObject("mnuLocalRefresh.Visible"), Boolean)
        '
        'MenuItem3
        '
        Me.MenuItem3.Enabled = CType(resources.GetObject("MenuItem3.Enabled"), Boolean)
        Me.MenuItem3.Index = 9
        Me.MenuItem3.Shortcut = CType(resources.GetObject("MenuItem3.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem3.ShowShortcut = CType(resources.GetObject("MenuItem3.ShowShortcut"), Boolean)
        Me.MenuItem3.Text = resources.GetString("MenuItem3.Text")
        Me.MenuItem3.Visible = CType(resources.GetObject("MenuItem3.Visible"), Boolean)
        '
        'mnuLocalMkdir
        '
        Me.mnuLocalMkdir.Enabled = CType(resources.GetObject("mnuLocalMkdir.Enabled"), Boolean)
        Me.mnuLocalMkdir.Index = 10
        Me.mnuLocalMkdir.Shortcut = CType(resources.GetObject("mnuLocalMkdir.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuLocalMkdir.ShowShortcut = CType(resources.GetObject("mnuLocalMkdir.ShowShortcut"), Boolean)
        Me.mnuLocalMkdir.Text = resources.GetString("mnuLocalMkdir.Text")
        Me.mnuLocalMkdir.Visible = CType(resources.GetObject("mnuLocalMkdir.Visible"), Boolean)
        '
        'lvwRemote
        '
        Me.lvwRemote.AccessibleDescription = CType(resources.GetObject("lvwRemote.AccessibleDescription"), String)
        Me.lvwRemote.AccessibleName = CType(resources.GetObject("lvwRemote.AccessibleName"), String)
        Me.lvwRemote.Alignment = CType(resources.GetObject("lvwRemote.Alignment"), System.Windows.Forms.ListViewAlignment)
        Me.lvwRemote.AllowDrop = True
        Me.lvwRemote.Anchor = CType(resources.GetObject("lvwRemote.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.lvwRemote.BackgroundImage = CType(resources.GetObject("lvwRemote.BackgroundImage"), System.Drawing.Image)
        Me.lvwRemote.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnRemoteFile, Me.ColumnRemoteSize, Me.ColumnRemoteType, Me.ColumnRemoteDate})
        Me.lvwRemote.ContextMenu = Me.mnuRemoteFiles
        Me.lvwRemote.Dock = CType(resources.GetObject("lvwRemote.Dock"), System.Windows.Forms.DockStyle)
        Me.lvwRemote.Enabled = CType(resources.GetObject("lvwRemote.Enabled"), Boolean)
        Me.lvwRemote.Font = CType(resources.GetObject("lvwRemote.Font"), System.Drawing.Font)
        Me.lvwRemote.FullRowSelect = True
        Me.lvwRemote.HideSelection = False
        Me.lvwRemote.ImeMode = CType(resources.GetObject("lvwRemote.ImeMode"), System.Windows.Forms.ImeMode)
        Me.lvwRemote.LabelEdit = False
        Me.lvwRemote.LabelWrap = CType(resources.GetObject("lvwRemote.LabelWrap"), Boolean)
        Me.lvwRemote.Location = CType(resources.GetObject("lvwRemote.Location"), System.Drawing.Point)
        Me.lvwRemote.Name = "lvwRemote"
        Me.lvwRemote.RightToLeft = CType(resources.GetObject("lvwRemote.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.lvwRemote.Size = CType(resources.GetObject("lvwRemote.Size"), System.Drawing.Size)
        Me.lvwRemote.TabIndex = CType(resources.GetObject("lvwRemote.TabIndex"), Integer)
        Me.lvwRemote.Text = resources.GetString("lvwRemote.Text")
        Me.ToolTip.SetToolTip(Me.lvwRemote, resources.GetString("lvwRemote.ToolTip"))
        Me.lvwRemote.View = System.Windows.Forms.View.Details
        Me.lvwRemote.Visible = CType(resources.GetObject("lvwRemote.Visible"), Boolean)
        '
        'ColumnRemoteFile
        '
        Me.ColumnRemoteFile.Text = resources.GetString("ColumnRemoteFile.Text")
        Me.ColumnRemoteFile.TextAlign = CType(resources.GetObject("ColumnRemoteFile.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnRemoteFile.Width = CType(resources.GetObject("ColumnRemoteFile.Width"), Integer)
        '
        'ColumnRemoteSize
        '
        Me.ColumnRemoteSize.Text = resources.GetString("ColumnRemoteSize.Text")
        Me.ColumnRemoteSize.TextAlign = CType(resources.GetObject("ColumnRemoteSize.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnRemoteSize.Width = CType(resources.GetObject("ColumnRemoteSize.Width"), Integer)
        '
        'ColumnRemoteType
        '
        Me.ColumnRemoteType.Text = resources.GetString("ColumnRemoteType.Text")
        Me.ColumnRemoteType.TextAlign = CType(resources.GetObject("ColumnRemoteType.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnRemoteType.Width = CType(resources.GetObject("ColumnRemoteType.Width"), Integer)
        '
        'ColumnRemoteDate
        '
        Me.ColumnRemoteDate.Text = resources.GetString("ColumnRemoteDate.Text")
        Me.ColumnRemoteDate.TextAlign = CType(resources.GetObject("ColumnRemoteDate.TextAlign"), System.Windows.Forms.HorizontalAlignment)
        Me.ColumnRemoteDate.Width = CType(resources.GetObject("ColumnRemoteDate.Width"), Integer)
        '
        'mnuRemoteFiles
        '
        Me.mnuRemoteFiles.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuRemoteDownload, Me.MenuItem6, Me.mnuRemoteOpen, Me.mnuActionsSepRemote, Me.mnuRemoteSelectAll, Me.mnuRemoteDelete, Me.mnuRemoteRename, Me.mnuRemoteDeleteOlder, Me.MenuItem7, Me.mnuRemoteRefresh, Me.MenuItem8, Me.mnuRemoteMkdir, Me.MenuItem1, Me.mnuRemoteGoto})
        Me.mnuRemoteFiles.RightToLeft = CType(resources.GetObject("mnuRemoteFiles.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'mnuRemoteDownload
        '
        Me.mnuRemoteDownload.Enabled = CType(resources.GetObject("mnuRemoteDownload.Enabled"), Boolean)
        Me.mnuRemoteDownload.Index = 0
        Me.mnuRemoteDownload.Shortcut = CType(resources.GetObject("mnuRemoteDownload.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuRemoteDownload.ShowShortcut = CType(resources.GetObject("mnuRemoteDownload.ShowShortcut"), Boolean)
        Me.mnuRemoteDownload.Text = resources.GetString("mnuRemoteDownload.Text")
        Me.mnuRemoteDownload.Visible = CType(resources.GetObject("mnuRemoteDownload.Visible"), Boolean)
        '
        'MenuItem6
        '
        Me.MenuItem6.Enabled = CType(resources.GetObject("MenuItem6.Enabled"), Boolean)
        Me.MenuItem6.Index = 1
        Me.MenuItem6.Shortcut = CType(resources.GetObject("MenuItem6.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem6.ShowShortcut = CType(resources.GetObject("MenuItem6.ShowShortcut"), Boolean)
        Me.MenuItem6.Text = resources.GetString("MenuItem6.Text")
        Me.MenuItem6.Visible = CType(resources.GetObject("MenuItem6.Visible"), Boolean)
        '
        'mnuRemoteOpen
        '
        Me.mnuRemoteOpen.Enabled = CType(resources.GetObject("mnuRemoteOpen.Enabled"), Boolean)
        Me.mnuRemoteOpen.Index = 2
        Me.mnuRemoteOpen.Shortcut = CType(resources.GetObject("mnuRemoteOpen.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuRemoteOpen.ShowShortcut = CType(resources.GetObject("mnuRemoteOpen.ShowShortcut"), Boolean)
        Me.mnuRemoteOpen.Text = resources.GetString("mnuRemoteOpen.Text")
        Me.mnuRemoteOpen.Visible = CType(resources.GetObject("mnuRemoteOpen.Visible"), Boolean)
        '
        'mnuActionsSepRemote
        '
        Me.mnuActionsSepRemote.Enabled = CType(resources.GetObject("mnuActionsSepRemote.Enabled"), Boolean)
        Me.mnuActionsSepRemote.Index = 3
        Me.mnuActionsSepRemote.Shortcut = CType(resources.GetObject("mnuActionsSepRemote.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuActionsSepRemote.ShowShortcut = CType(resources.GetObject("mnuActionsSepRemote.ShowShortcut"), Boolean)
        Me.mnuActionsSepRemote.Text = resources.GetString("mnuActionsSepRemote.Text")
        Me.mnuActionsSepRemote.Visible = CType(resources.GetObject("mnuActionsSepRemote.Visible"), Boolean)
        '
        'mnuRemoteSelectAll
        '
        Me.mnuRemoteSelectAll.Enabled = CType(resources.GetObject("mnuRemoteSelectAll.Enabled"), Boolean)
        Me.mnuRemoteSelectAll.Index = 4
        Me.mnuRemoteSelectAll.Shortcut = CType(resources.GetObject("mnuRemoteSelectAll.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuRemoteSelectAll.ShowShortcut = CType(resources.GetObject("mnuRemoteSelectAll.ShowShortcut"), Boolean)
        Me.mnuRemoteSelectAll.Text = resources.GetString("mnuRemoteSelectAll.Text")
        Me.mnuRemoteSelectAll.Visible = CType(resources.GetObject("mnuRemoteSelectAll.Visible"), Boolean)
        '
        'mnuRemoteDelete
        '
        Me.mnuRemoteDelete.Enabled = CType(resources.GetObject("mnuRemoteDelete.Enabled"), Boolean)
        Me.mnuRemoteDelete.Index = 5
        Me.mnuRemoteDelete.Shortcut = CType(resources.GetObject("mnuRemoteDelete.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuRemoteDelete.ShowShortcut = CType(resources.GetObject("mnuRemoteDelete.ShowShortcut"), Boolean)
        Me.mnuRemoteDelete.Text = resources.GetString("mnuRemoteDelete.Text")
        Me.mnuRemoteDelete.Visible = CType(resources.GetObject("mnuRemoteDelete.Visible"), Boolean)
        '
        'mnuRemoteRename
        '
        Me.mnuRemoteRename.Enabled = CType(resources.GetObject("mnuRemoteRename.Enabled"), Boolean)
        Me.mnuRemoteRename.Index = 6
        Me.mnuRemoteRename.Shortcut = CType(resources.GetObject("mnuRemoteRename.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuRemoteRename.ShowShortcut = CType(resources.GetObject("mnuRemoteRename.ShowShortcut"), Boolean)
        Me.mnuRemoteRename.Text = resources.GetString("mnuRemoteRename.Text")
        Me.mnuRemoteRename.Visible = CType(resources.GetObject("mnuRemoteRename.Visible"), Boolean)
        '
        'mnuRemoteDeleteOlder
        '
        Me.mnuRemoteDeleteOlder.Enabled = CType(resources.GetObject("mnuRemoteDeleteOlder.Enabled"), Boolean)
        Me.mnuRemoteDeleteOlder.Index = 7
        Me.mnuRemoteDeleteOlder.Shortcut = CType(resources.GetObject("mnuRemoteDeleteOlder.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuRemoteDeleteOlder.ShowShortcut = CType(resources.GetObject("mnuRemoteDeleteOlder.ShowShortcut"), Boolean)
        Me.mnuRemoteDeleteOlder.Text = resources.GetString("mnuRemoteDeleteOlder.Text")
        Me.mnuRemoteDeleteOlder.Visible = CType(resources.GetObject("mnuRemoteDeleteOlder.Visible"), Boolean)
        '
        'MenuItem7
        '
        Me.MenuItem7.Enabled = CType(resources.GetObject("MenuItem7.Enabled"), Boolean)
        Me.MenuItem7.Index = 8
        Me.MenuItem7.Shortcut = CType(resources.GetObject("MenuItem7.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem7.ShowShortcut = CType(resources.GetObject("MenuItem7.ShowShortcut"), Boolean)
        Me.MenuItem7.Text = resources.GetString("MenuItem7.Text")
        Me.MenuItem7.Visible = CType(resources.GetObject("MenuItem7.Visible"), Boolean)
        '
        'mnuRemoteRefresh
        '
        Me.mnuRemoteRefresh.Enabled = CType(resources.GetObject("mnuRemoteRefresh.Enabled"), Boolean)
        Me.mnuRemoteRefresh.Index = 9
        Me.mnuRemoteRefresh.Shortcut = CType(resources.GetObject("mnuRemoteRefresh.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuRemoteRefresh.ShowShortcut = CType(resources.GetObject("mnuRemoteRefresh.ShowShortcut"), Boolean)
        Me.mnuRemoteRefresh.Text = resources.GetString("mnuRemoteRefresh.Text")
        Me.mnuRemoteRefresh.Visible = CType(resources.GetObject("mnuRemoteRefresh.Visible"), Boolean)
        '
        'MenuItem8
        '
        Me.MenuItem8.Enabled = CType(resources.GetObject("MenuItem8.Enabled"), Boolean)
        Me.MenuItem8.Index = 10
        Me.MenuItem8.Shortcut = CType(resources.GetObject("MenuItem8.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem8.ShowShortcut = CType(resources.GetObject("MenuItem8.ShowShortcut"), Boolean)
        Me.MenuItem8.Text = resources.GetString("MenuItem8.Text")
        Me.MenuItem8.Visible = CType(resources.GetObject("MenuItem8.Visible"), Boolean)
        '
        'mnuRemoteMkdir
        '
        Me.mnuRemoteMkdir.Enabled = CType(resources.GetObject("mnuRemoteMkdir.Enabled"), Boolean)
        Me.mnuRemoteMkdir.Index = 11
        Me.mnuRemoteMkdir.Shortcut = CType(resources.GetObject("mnuRemoteMkdir.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuRemoteMkdir.ShowShortcut = CType(resources.GetObject("mnuRemoteMkdir.ShowShortcut"), Boolean)
        Me.mnuRemoteMkdir.Text = resources.GetString("mnuRemoteMkdir.Text")
        Me.mnuRemoteMkdir.Visible = CType(resources.GetObject("mnuRemoteMkdir.Visible"), Boolean)
        '
        'MenuItem1
        '
        Me.MenuItem1.Enabled = CType(resources.GetObject("MenuItem1.Enabled"), Boolean)
        Me.MenuItem1.Index = 12
        Me.MenuItem1.Shortcut = CType(resources.GetObject("MenuItem1.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem1.ShowShortcut = CType(resources.GetObject("MenuItem1.ShowShortcut"), Boolean)
        Me.MenuItem1.Text = resources.GetString("MenuItem1.Text")
        Me.MenuItem1.Visible = CType(resources.GetObject("MenuItem1.Visible"), Boolean)
        '
        'mnuRemoteGoto
        '
        Me.mnuRemoteGoto.Enabled = CType(resources.GetObject("mnuRemoteGoto.Enabled"), Boolean)
        Me.mnuRemoteGoto.Index = 13
        Me.mnuRemoteGoto.Shortcut = CType(resources.GetObject("mnuRemoteGoto.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuRemoteGoto.ShowShortcut = CType(resources.GetObject("mnuRemoteGoto.ShowShortcut"), Boolean)
        Me.mnuRemoteGoto.Text = resources.GetString("mnuRemoteGoto.Text")
        Me.mnuRemoteGoto.Visible = CType(resources.GetObject("mnuRemoteGoto.Visible"), Boolean)
        '
        'StatusBar1
        '
        Me.StatusBar1.AccessibleDescription = CType(resources.GetObject("StatusBar1.AccessibleDescription"), String)
        Me.StatusBar1.AccessibleName = CType(resources.GetObject("StatusBar1.AccessibleName"), String)
        Me.StatusBar1.Anchor = CType(resources.GetObject("StatusBar1.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.StatusBar1.BackgroundImage = CType(resources.GetObject("StatusBar1.BackgroundImage"), System.Drawing.Image)
        Me.StatusBar1.Dock = CType(resources.GetObject("StatusBar1.Dock"), System.Windows.Forms.DockStyle)
        Me.StatusBar1.Enabled = CType(resources.GetObject("StatusBar1.Enabled"), Boolean)
        Me.StatusBar1.Font = CType(resources.GetObject("StatusBar1.Font"), System.Drawing.Font)
        Me.StatusBar1.ImeMode = CType(resources.GetObject("StatusBar1.ImeMode"), System.Windows.Forms.ImeMode)
        Me.StatusBar1.Location = CType(resources.GetObject("StatusBar1.Location"), System.Drawing.Point)
        Me.StatusBar1.Name = "StatusBar1"
        Me.StatusBar1.Panels.AddRange(New System.Windows.Forms.StatusBarPanel() {Me.StatusBarPanel1, Me.StatusBarPanel2})
        Me.StatusBar1.RightToLeft = CType(resources.GetObject("StatusBar1.RightToLeft"), System.Windows.Forms.RightToLeft)
        Me.StatusBar1.ShowPanels = True
        Me.StatusBar1.Size = CType(resources.GetObject("StatusBar1.Size"), System.Drawing.Size)
        Me.StatusBar1.TabIndex = CType(resources.GetObject("StatusBar1.TabIndex"), Integer)
        Me.StatusBar1.Text = resources.GetString("StatusBar1.Text")
        Me.ToolTip.SetToolTip(Me.StatusBar1, resources.GetString("StatusBar1.ToolTip"))
        Me.StatusBar1.Visible = CType(resources.GetObject("StatusBar1.Visible"), Boolean)
        '
        'StatusBarPanel1
        '
        Me.StatusBarPanel1.Alignment = CType(resources.GetObject("StatusBarPanel1.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanel1.Icon = CType(resources.GetObject("StatusBarPanel1.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel1.MinWidth = CType(resources.GetObject("StatusBarPanel1.MinWidth"), Integer)
        Me.StatusBarPanel1.Text = resources.GetString("StatusBarPanel1.Text")
        Me.StatusBarPanel1.ToolTipText = resources.GetString("StatusBarPanel1.ToolTipText")
        Me.StatusBarPanel1.Width = CType(resources.GetObject("StatusBarPanel1.Width"), Integer)
        '
        'StatusBarPanel2
        '
        Me.StatusBarPanel2.Alignment = CType(resources.GetObject("StatusBarPanel2.Alignment"), System.Windows.Forms.HorizontalAlignment)
        Me.StatusBarPanel2.Icon = CType(resources.GetObject("StatusBarPanel2.Icon"), System.Drawing.Icon)
        Me.StatusBarPanel2.MinWidth = CType(resources.GetObject("StatusBarPanel2.MinWidth"), Integer)
        Me.StatusBarPanel2.Text = resources.GetString("StatusBarPanel2.Text")
        Me.StatusBarPanel2.ToolTipText = resources.GetString("StatusBarPanel2.ToolTipText")
        Me.StatusBarPanel2.Width = CType(resources.GetObject("StatusBarPanel2.Width"), Integer)
        '
        'MainMenu1
        '
        Me.MainMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.MenuItem5, Me.MenuItem10, Me.MenuItem14, Me.MenuItem9, Me.MenuItem11})
        Me.MainMenu1.RightToLeft = CType(resources.GetObject("MainMenu1.RightToLeft"), System.Windows.Forms.RightToLeft)
        '
        'MenuItem5
        '
        Me.MenuItem5.Enabled = CType(resources.GetObject("MenuItem5.Enabled"), Boolean)
        Me.MenuItem5.Index = 0
        Me.MenuItem5.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuFileQuit})
        Me.MenuItem5.Shortcut = CType(resources.GetObject("MenuItem5.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem5.ShowShortcut = CType(resources.GetObject("MenuItem5.ShowShortcut"), Boolean)
        Me.MenuItem5.Text = resources.GetString("MenuItem5.Text")
        Me.MenuItem5.Visible = CType(resources.GetObject("MenuItem5.Visible"), Boolean)
        '
        'mnuFileQuit
        '
        Me.mnuFileQuit.Enabled = CType(resources.GetObject("mnuFileQuit.Enabled"), Boolean)
        Me.mnuFileQuit.Index = 0
        Me.mnuFileQuit.Shortcut = CType(resources.GetObject("mnuFileQuit.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuFileQuit.ShowShortcut = CType(resources.GetObject("mnuFileQuit.ShowShortcut"), Boolean)
        Me.mnuFileQuit.Text = resources.GetString("mnuFileQuit.Text")
        Me.mnuFileQuit.Visible = CType(resources.GetObject("mnuFileQuit.Visible"), Boolean)
        '
        'MenuItem10
        '
        Me.MenuItem10.Enabled = CType(resources.GetObject("MenuItem10.Enabled"), Boolean)
        Me.MenuItem10.Index = 1
        Me.MenuItem10.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuConnectionConnect, Me.MenuItem15, Me.mnuConnectionAdd, Me.mnuConnectionRemove, Me.MenuItem16, Me.mnuConnectionProperties})
        Me.MenuItem10.Shortcut = CType(resources.GetObject("MenuItem10.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem10.ShowShortcut = CType(resources.GetObject("MenuItem10.ShowShortcut"), Boolean)
        Me.MenuItem10.Text = resources.GetString("MenuItem10.Text")
        Me.MenuItem10.Visible = CType(resources.GetObject("MenuItem10.Visible"), Boolean)
        '
        'mnuConnectionConnect
        '
        Me.mnuConnectionConnect.Enabled = CType(resources.GetObject("mnuConnectionConnect.Enabled"), Boolean)
        Me.mnuConnectionConnect.Index = 0
        Me.mnuConnectionConnect.Shortcut = CType(resources.GetObject("mnuConnectionConnect.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuConnectionConnect.ShowShortcut = CType(resources.GetObject("mnuConnectionConnect.ShowShortcut"), Boolean)
        Me.mnuConnectionConnect.Text = resources.GetString("mnuConnectionConnect.Text")
        Me.mnuConnectionConnect.Visible = CType(resources.GetObject("mnuConnectionConnect.Visible"), Boolean)
        '
        'MenuItem15
        '
        Me.MenuItem15.Enabled = CType(resources.GetObject("MenuItem15.Enabled"), Boolean)
        Me.MenuItem15.Index = 1
        Me.MenuItem15.Shortcut = CType(resources.GetObject("MenuItem15.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem15.ShowShortcut = CType(resources.GetObject("MenuItem15.ShowShortcut"), Boolean)
        Me.MenuItem15.Text = resources.GetString("MenuItem15.Text")
        Me.MenuItem15.Visible = CType(resources.GetObject("MenuItem15.Visible"), Boolean)
        '
        'mnuConnectionAdd
        '
        Me.mnuConnectionAdd.Enabled = CType(resources.GetObject("mnuConnectionAdd.Enabled"), Boolean)
        Me.mnuConnectionAdd.Index = 2
        Me.mnuConnectionAdd.Shortcut = CType(resources.GetObject("mnuConnectionAdd.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuConnectionAdd.ShowShortcut = CType(resources.GetObject("mnuConnectionAdd.ShowShortcut"), Boolean)
        Me.mnuConnectionAdd.Text = resources.GetString("mnuConnectionAdd.Text")
        Me.mnuConnectionAdd.Visible = CType(resources.GetObject("mnuConnectionAdd.Visible"), Boolean)
        '
        'mnuConnectionRemove
        '
        Me.mnuConnectionRemove.Enabled = CType(resources.GetObject("mnuConnectionRemove.Enabled"), Boolean)
        Me.mnuConnectionRemove.Index = 3
        Me.mnuConnectionRemove.Shortcut = CType(resources.GetObject("mnuConnectionRemove.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuConnectionRemove.ShowShortcut = CType(resources.GetObject("mnuConnectionRemove.ShowShortcut"), Boolean)
        Me.mnuConnectionRemove.Text = resources.GetString("mnuConnectionRemove.Text")
        Me.mnuConnectionRemove.Visible = CType(resources.GetObject("mnuConnectionRemove.Visible"), Boolean)
        '
        'MenuItem16
        '
        Me.MenuItem16.Enabled = CType(resources.GetObject("MenuItem16.Enabled"), Boolean)
        Me.MenuItem16.Index = 4
        Me.MenuItem16.Shortcut = CType(resources.GetObject("MenuItem16.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem16.ShowShortcut = CType(resources.GetObject("MenuItem16.ShowShortcut"), Boolean)
        Me.MenuItem16.Text = resources.GetString("MenuItem16.Text")
        Me.MenuItem16.Visible = CType(resources.GetObject("MenuItem16.Visible"), Boolean)
        '
        'mnuConnectionProperties
        '
        Me.mnuConnectionProperties.Enabled = CType(resources.GetObject("mnuConnectionProperties.Enabled"), Boolean)
        Me.mnuConnectionProperties.Index = 5
        Me.mnuConnectionProperties.Shortcut = CType(resources.GetObject("mnuConnectionProperties.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuConnectionProperties.ShowShortcut = CType(resources.GetObject("mnuConnectionProperties.ShowShortcut"), Boolean)
        Me.mnuConnectionProperties.Text = resources.GetString("mnuConnectionProperties.Text")
        Me.mnuConnectionProperties.Visible = CType(resources.GetObject("mnuConnectionProperties.Visible"), Boolean)
        '
        'MenuItem14
        '
        Me.MenuItem14.Enabled = CType(resources.GetObject("MenuItem14.Enabled"), Boolean)
        Me.MenuItem14.Index = 2
        Me.MenuItem14.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuUploadSite, Me.mnuCleanSite})
        Me.MenuItem14.Shortcut = CType(resources.GetObject("MenuItem14.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem14.ShowShortcut = CType(resources.GetObject("MenuItem14.ShowShortcut"), Boolean)
        Me.MenuItem14.Text = resources.GetString("MenuItem14.Text")
        Me.MenuItem14.Visible = CType(resources.GetObject("MenuItem14.Visible"), Boolean)
        '
        'mnuUploadSite
        '
        Me.mnuUploadSite.Enabled = CType(resources.GetObject("mnuUploadSite.Enabled"), Boolean)
        Me.mnuUploadSite.Index = 0
        Me.mnuUploadSite.Shortcut = CType(resources.GetObject("mnuUploadSite.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuUploadSite.ShowShortcut = CType(resources.GetObject("mnuUploadSite.ShowShortcut"), Boolean)
        Me.mnuUploadSite.Text = resources.GetString("mnuUploadSite.Text")
        Me.mnuUploadSite.Visible = CType(resources.GetObject("mnuUploadSite.Visible"), Boolean)
        '
        'mnuCleanSite
        '
        Me.mnuCleanSite.Enabled = CType(resources.GetObject("mnuCleanSite.Enabled"), Boolean)
        Me.mnuCleanSite.Index = 1
        Me.mnuCleanSite.Shortcut = CType(resources.GetObject("mnuCleanSite.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuCleanSite.ShowShortcut = CType(resources.GetObject("mnuCleanSite.ShowShortcut"), Boolean)
        Me.mnuCleanSite.Text = resources.GetString("mnuCleanSite.Text")
        Me.mnuCleanSite.Visible = CType(resources.GetObject("mnuCleanSite.Visible"), Boolean)
        '
        'MenuItem9
        '
        Me.MenuItem9.Enabled = CType(resources.GetObject("MenuItem9.Enabled"), Boolean)
        Me.MenuItem9.Index = 3
        Me.MenuItem9.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mnuToolsOptions})
        Me.MenuItem9.Shortcut = CType(resources.GetObject("MenuItem9.Shortcut"), System.Windows.Forms.Shortcut)
        Me.MenuItem9.ShowShortcut = CType(resources.GetObject("MenuItem9.ShowShortcut"), Boolean)
        Me.MenuItem9.Text = resources.GetString("MenuItem9.Text")
        Me.MenuItem9.Visible = CType(resources.GetObject("MenuItem9.Visible"), Boolean)
        '
        'mnuToolsOptions
        '
        Me.mnuToolsOptions.Enabled = CType(resources.GetObject("mnuToolsOptions.Enabled"), Boolean)
        Me.mnuToolsOptions.Index = 0
        Me.mnuToolsOptions.Shortcut = CType(resources.GetObject("mnuToolsOptions.Shortcut"), System.Windows.Forms.Shortcut)
        Me.mnuToolsOptions.ShowShortcut = CType(resources.GetObject("mnuToolsOptions.ShowShortcut"), Boolean)
        Me.mnuToolsOptions.Text = resources.GetString("mnuToolsOptions.Text")
        Me.mnuToolsOptions.Visible = CType(resources.GetObject("mnuToolsOptions.Visible"), Boolean)
        InitializeToolbars()
        InitializeConnectionAndLocationBars()
        InitializePanels()
    End Sub
#End Region
End Class
