' Defines the main window of an FTP client and the process entry point that starts it. The form
' holds a local file list and a remote file list, each with its own buttons, context menu and
' columns, plus an Xceed FTP ActiveX control that performs the transfers. Besides the designer
' controls, the class keeps state that its handlers share: the active connection, the current
' local and remote paths, pending drop items, progress forms and transfer timing. Option Strict
' Off allows late binding and implicit narrowing conversions throughout the class, while Option
' Explicit On still requires every variable to be declared.
Option Strict Off
Option Explicit On

Imports System.Threading
Imports LMSystemCombo
Imports System.Globalization
Imports System.Security.Principal
Imports LMFTPUtilWRP
Imports AxXceedFtpLib
Imports XceedFtpLib
Imports System.Math
Imports System.Drawing.Color
Imports System.Drawing

Partial Public Class FormMain

    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms drag and drop, the clipboard and hosted ActiveX controls such as the FTP
    ''' control below all need a single-threaded apartment, and they fail when used from a thread
    ''' without one.
    ''' </summary>
    <STAThread()> _
    Public Shared Sub Main()
        ' Application.Run shows the form and processes window messages on this thread, returning
        ' only once the form closes, so the process lives exactly as long as the main window.
        Application.Run(New FormMain)
    End Sub

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Holds the designer-created components, such as timers and the tooltip, so they can be
    ''' released together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls through Handles clauses, and Friend
    ''' makes them reachable from other code in the same assembly.
    ''' </summary>
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents butLocalRenameXP As LMButtonXP
    Friend WithEvents butLocalDeleteXP As LMButtonXP
    Friend WithEvents butLocalUploadXP As LMButtonXP
    Friend WithEvents butLocalRefreshXP As LMButtonXP
    Friend WithEvents butLocalMkdirXP As LMButtonXP
    Friend WithEvents butLocalExecuteXP As LMButtonXP
    Friend WithEvents butDisconnectXP As LMButtonXP
    Friend WithEvents butRemoteDownloadXP As LMButtonXP
    Friend WithEvents butRemoteDeleteXP As LMButtonXP
    Friend WithEvents butRemoteRenameXP As LMButtonXP
    Friend WithEvents mnuConnectionAdd As System.Windows.Forms.MenuItem
    Friend WithEvents mnuConnectionConnect As System.Windows.Forms.MenuItem
    Friend WithEvents mnuFileQuit As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem11 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents StatusBarPanel1 As System.Windows.Forms.StatusBarPanel
    Friend WithEvents StatusBar1 As System.Windows.Forms.StatusBar
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents panRemoteTop As System.Windows.Forms.Panel
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents panLocalSubTop2 As System.Windows.Forms.Panel
    Friend WithEvents panLocalSubTop1 As System.Windows.Forms.Panel
    Friend WithEvents panLocalBottom As System.Windows.Forms.Panel
    Friend WithEvents panRemoteSubTop2 As System.Windows.Forms.Panel
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents panRemoteSubTop1 As System.Windows.Forms.Panel
    Friend WithEvents panRemoteToolbarMiddle As System.Windows.Forms.Panel
    Friend WithEvents panRemoteBottom As System.Windows.Forms.Panel
    Friend WithEvents panLocal As System.Windows.Forms.Panel
    Friend WithEvents mnuRemoteMkdir As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRemoteRename As System.Windows.Forms.MenuItem
    Friend WithEvents panRemote As System.Windows.Forms.Panel
    Friend WithEvents panRemoteLeft As System.Windows.Forms.Panel
    Friend WithEvents ColumnLocalFile As System.Windows.Forms.ColumnHeader
    Friend WithEvents mnuRemoteDelete As System.Windows.Forms.MenuItem
    Friend WithEvents ColumnLocalSize As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnLocalType As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnLocalDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents mnuRemoteRefresh As System.Windows.Forms.MenuItem
    Friend WithEvents ColumnRemoteFile As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnRemoteSize As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnRemoteType As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnRemoteDate As System.Windows.Forms.ColumnHeader
    Friend WithEvents mnuRemoteDownload As System.Windows.Forms.MenuItem
    Friend WithEvents butRemoteAbortXP As LMButtonXP
    Friend WithEvents butRemoteExecuteXP As LMButtonXP
    Friend WithEvents mnuRemoteDeleteOlder As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so the drop handling it drives can touch
    ''' the list views and colRemoteDrop without marshaling calls across threads.
    ''' </summary>
    Friend WithEvents TimerRemoteDrop As System.Windows.Forms.Timer
    Friend WithEvents mnuCleanSite As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRemoteFiles As System.Windows.Forms.ContextMenu
    Friend WithEvents mnuLocalSelectAll As System.Windows.Forms.MenuItem
    Friend WithEvents mnuRemoteSelectAll As System.Windows.Forms.MenuItem
    Friend WithEvents TimerRefreshRemote As System.Windows.Forms.Timer
    Friend WithEvents mnuPropertiesConnection As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLocalMkdir As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLocalOpen As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLocalRename As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLocalDelete As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLocalRefresh As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLocalUpload As System.Windows.Forms.MenuItem
    Friend WithEvents mnuLocalFiles As System.Windows.Forms.ContextMenu
    Friend WithEvents lvwRemote As System.Windows.Forms.ListView
    Friend WithEvents lvwLocal As System.Windows.Forms.ListView
    ''' <summary>
    ''' Managed wrapper around the Xceed FTP ActiveX control; its events reach this form through
    ''' WithEvents, and hosting it depends on the STA thread set on Main.
    ''' </summary>
    Friend WithEvents AxXceedFtp1 As AxXceedFtpLib.AxXceedFtp

#End Region

    Private Const NB_PERMANENT_ICONS As Integer = 4

    'for drag and drop, pending Timer
    Private colRemoteDrop As Collection
    ''' <summary>
    ''' Visual Basic Collection objects are indexed from 1, not 0, so loops over this collection and
    ''' colRemoteDrop must start at index 1.
    ''' </summary>
    Private colRemoteFiles As Collection
    'Actual remote path, relative to the connection start (consider a premounted alias, only the relative path will be stored here)
    Private relativeRemotePath As String
    Private relativeLocalPath As String
    'current connection. used to decide if we're connected to a ftp server.
    Private m_currentCon As FtpConnection

    'date the current ftp transfer was started. Used to calculate transfer speed.
    ''' <summary>
    ''' These counters are Long (64-bit), so byte counts and sizes above 2 GB fit without
    ''' overflowing as an Integer would.
    ''' </summary>
    Private m_transferStart As Long
    'last time the progress form was updated with transfer speed and estimated time. Used
    'to ensure the progresse form is not refreshed too often in order not to slow down tranfers.
    Private m_lastUpdate As Long
    'current progress form
    Private m_frmProgress As FormProgress
    ''' <summary>
    ''' Kept separate from m_frmProgress so that delete operations report their progress in their
    ''' own form instead of the transfer form.
    ''' </summary>
    Private m_frmDeleteProgress As FormDeleteProgress

    Private m_licence As CLMLicence
    Private m_lastGoodRemoteDir As String
    Private m_panLocalRatio As Integer
    ''' <summary>
    ''' As an enum field, it holds the member whose value is zero until code assigns another value.
    ''' </summary>
    Private m_existingFileAction As EXISTING_FILE_ACTIONS
    ' cultureInfo object
    Private m_cultureInfo As CultureInfo

End Class
