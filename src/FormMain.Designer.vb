Imports LMSystemCombo

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents mnuConnectionProperties As System.Windows.Forms.MenuItem
    Friend WithEvents panLocalTop As System.Windows.Forms.Panel
    Friend WithEvents mnuConnectionRemove As System.Windows.Forms.MenuItem
    Friend WithEvents mnuHelpTopics As System.Windows.Forms.MenuItem
    Friend WithEvents Splitter1 As System.Windows.Forms.Splitter
    Friend WithEvents mnuHelpAbout As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents pbRemoteStyleListXP As LMButtonXP
    Friend WithEvents mnuToolsOptions As System.Windows.Forms.MenuItem
    Friend WithEvents StatusBarPanel2 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents pbLocalStyleListXP As LMButtonXP
    Friend WithEvents mnuConnections As System.Windows.Forms.ContextMenu
    Friend WithEvents mnuNewConnection As System.Windows.Forms.MenuItem
    Friend WithEvents butDownloadXP As LMButtonXP
    Friend WithEvents mnuDeleteConnection As System.Windows.Forms.MenuItem
    Friend WithEvents mnuConnect As System.Windows.Forms.MenuItem
    Friend WithEvents butUploadXP As LMButtonXP
    Friend WithEvents MenuItem19 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuUploadSite As System.Windows.Forms.MenuItem
    Friend WithEvents ImageListView As System.Windows.Forms.ImageList
    Friend WithEvents imgToolbars As System.Windows.Forms.ImageList
    Friend WithEvents panLocalToolbar As System.Windows.Forms.Panel
    Friend WithEvents butUpDirRemoteXP As LMButtonXP
    Friend WithEvents panRemoteToolbar As System.Windows.Forms.Panel
    Friend WithEvents butUpDirXP As LMButtonXP
    Friend WithEvents panConnectionToolbar As System.Windows.Forms.Panel
    Friend WithEvents LmSystemCombo1 As LMSystemCombo.LMSystemCombo
    Friend WithEvents cboRemoteDir As System.Windows.Forms.ComboBox
    Friend WithEvents butConPropertiesXP As LMButtonXP
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLocalStyleList As System.Windows.Forms.ContextMenu
    Friend WithEvents butConDeleteXP As LMButtonXP
    Friend WithEvents mnuLocalLargeIcons As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLocalSmallIcons As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLocalList As System.Windows.Forms.MenuItem
    Friend WithEvents butConAddXP As LMButtonXP
    Friend WithEvents mnuLocalDetails As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRemoteStyleList As System.Windows.Forms.ContextMenu
    Friend WithEvents mnuRemoteLargeIcons As System.Windows.Forms.MenuItem
    Friend WithEvents butConConnectXP As LMButtonXP
    Friend WithEvents mnuRemoteSmallIcons As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRemoteList As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRemoteDetails As System.Windows.Forms.MenuItem
    Friend WithEvents butRemoteMkdirXP As LMButtonXP
    Friend WithEvents mnuActionsSeparator As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRemoteGoto As System.Windows.Forms.MenuItem
    Friend WithEvents butRemoteRefreshXP As LMButtonXP
    Friend WithEvents mnuRemoteOpen As System.Windows.Forms.MenuItem
    Friend WithEvents mnuActionsSepRemote As System.Windows.Forms.MenuItem
End Class
