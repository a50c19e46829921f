#Region " Imports "
Imports LMSystemCombo.LMButtonXP
Imports LMFTPUtilWRP
#End Region

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form


#Region " Member Variables "

    ' CLMSystem object used to extract icons from files (shell32, user32, dlls, exes, etc.)
    Private m_iconExtractor As New CLMSystem
    ''' <summary>
    ''' All three fields share one CLMSystem instance.
    ''' </summary>
    Private m_help As CLMSystem = m_iconExtractor
    Private m_util As CLMSystem = m_iconExtractor


    ' Collection of file extensions to keep track of which icon is related to each file extension. This prevents 
    ' the application from loading and extracting the same icon for every file with the same extension. Files
    ' with special extensions (TXT, DLL, EXE, etc.) will have unique icons for themselves, but the icons of all
    ' text files will be shared.
    Private colExtensions As New Collection

    ' Image lists to be shared between the local and remote hosts.
    Private imgIconsSmall As New ImageList
    Private imgIconsLarge As New ImageList

    ' The initial width and height of the form so Me.Resize knows how big the form was before the user resized the window.
    Private m_oldw As Integer = -1
    ''' <summary>
    ''' -1 means no earlier size has been recorded yet.
    ''' </summary>
    Private m_oldh As Integer = -1

    ' Array of display names for fixed disk drives.
    Private permanentDisplayNames(2) As String

    ' These values are used to know what state the mouse button is currently in when a ListView is clicked. This way very 
    ' fast double-clicks, dragging, and drag-drop events are handled seamlessly.
    Private local_mdown As Boolean = False, remote_mdown As Boolean = False

    ' Sorting object used to sort both ListViews
    Private localSorter As New DirEntryComparer, remoteSorter As New DirEntryComparer

    ' Array to store the local directory of each drive.
    Private DriveDirectory(25) As String

    Private m_abortBatch As Boolean = False ' Used to interrupt a batch download/upload if flowControl is hit
    Private m_atRootRemote As Boolean = True
    'file date used when uploading a web site using date.
    Private m_siteUploadDate As String = ""
    'total bytes transfered so far. Used only when uploading/downloading a whole directory (web site)
    Private m_totalTransfered As Long = 0
    'when uploading a web site, should we check each folder for a start page ?
    Private m_checkForStartPage As Boolean = False

    ' Language code for localization, eg: en-CA, fr-FR.
    Private m_lang As String = "en-CA"

    Private m_inPushDir As Boolean = False  ' Flags whether or not a local directory has been pushed

    'current file size in bytes
    Private m_currentFileSize As Long = 0 ' Used for the resume part of a download.

    ' bug fix 3230. The last directory we were in before a failed download attempt
    Private m_failSafeTransferActive As Boolean = False
    Private m_currentlyDownloading As String = ""
    Private m_currentlySkipping As Boolean = False

#End Region


#Region " Constructor"

    ''' <summary>
    ''' Reads the interface language, applies it to the thread, checks the licence and ends the
    ''' process if those checks fail, all before the designer controls are built.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        Dim limited As Boolean = True
        Dim fileNum As Integer
        Dim line As String = Nothing

        Try
            fileNum = FreeFile()
            FileOpen(fileNum, Application.StartupPath & System.IO.Path.DirectorySeparatorChar & "FTPSiteManager.INI", OpenMode.Input, OpenAccess.Read, OpenShare.Shared)
            Input(fileNum, line)
            Input(fileNum, line)
            ' Mid is 1-based, so the first five characters of the second value are dropped;
            ' "xxxxxfr-FR" gives "fr-FR".
            m_lang = Mid(line, 6)
            ' Any failure here, such as a missing file or only one value, leaves m_lang at
            ' "en-CA".
            FileClose(fileNum)
        Catch ex As Exception
            FileClose(fileNum)
        End Try

        ' m_lang must be a valid culture name, because this call is outside the Try.
        m_cultureInfo = New Globalization.CultureInfo(m_lang)
        ' Both cultures are set before any GetString call, so formatting and resource lookups
        ' below use the chosen language.
        Threading.Thread.CurrentThread.CurrentCulture = m_cultureInfo
        Threading.Thread.CurrentThread.CurrentUICulture = m_cultureInfo

        m_frmProgress = New FormProgress(Me)
        m_frmDeleteProgress = New FormDeleteProgress(Me)

        ' Must be assigned before the licence setup, which reads the app name and serial key
        ' through it.
        Globals.ResMan = New Resources.ResourceManager("FTPSiteManager.strings", Me.GetType().Assembly)

        m_licence = New CLMLicence
        m_licence.Initialise(Application.ExecutablePath, Globals.ResMan.GetString("RES_APPNAME"), Globals.ResMan.GetString("RES_SERIALKEY"), "{AEA68086-AAC3-494e-B936-8E3C3FC5924F}")

        ' End stops the process at once, and the form is never built.
        If Not IsAppBatch() Then
            End
        End If

        ' An expiry result of 1 only warns; startup continues.
        If m_licence.isExpired() = 1 Then
            MsgBox(Globals.ResMan.GetString("RES_TIMEBOMB_EXPIRED"), MsgBoxStyle.OkOnly, Globals.ResMan.GetString("RES_WARNING"))
        End If

        ' limited is True, so a True result from IsLimited ends the process.
        If IsLimited() = limited Then
            End
        End If

        ' No message loop runs yet, so Update forces the splash to paint before the slower
        ' InitializeComponent.
        Dim frmFL As New FormLoad
        frmFL.Show()
        frmFL.Update()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        ' PERFORMANCE TUNING ;-)
        AxXceedFtp1.KeepAliveInterval = 20
    End Sub

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If

        MyBase.Dispose(disposing)
    End Sub
#End Region

End Class
