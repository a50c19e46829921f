' Stand-in for the maker's LMFTPUtilWRP utility and licence library (CLMSystem, CLMLicence, CLMKey), written from the calls in FTPSiteManager.
Imports System.Drawing
Imports System.Globalization
Imports System.Runtime.InteropServices
Imports System.Windows.Forms

Namespace LMFTPUtilWRP

    ' Shell helpers. Icons are blank placeholders (size 0: 16 px, -1: 32 px) handed out as a bitmap handle.
    Public Class CLMSystem

        <DllImport("gdi32.dll")> Private Shared Function DeleteObject(ByVal handle As IntPtr) As Boolean
        End Function

        ' Under Mono a bitmap handle is a GDI+ image, freed by GdipDisposeImage.
        <DllImport("gdiplus.dll")> Private Shared Function GdipDisposeImage(ByVal image As IntPtr) As Integer
        End Function

        Private Function Blank(ByVal size As Integer) As Long
            Dim px As Integer = If(size = -1, 32, 16)
            Using bmp As New Bitmap(px, px)
                Return bmp.GetHbitmap(Color.White).ToInt64()
            End Using
        End Function

        Public Sub GetIconFromCLSID(ByVal csidl As Integer, ByVal size As Integer, ByRef hbitmap As Long, ByRef displayName As String)
            hbitmap = Blank(size)
            Select Case csidl
                Case 0 : displayName = "Desktop"
                Case 5 : displayName = "My Documents"
                Case 17 : displayName = "My Computer"
                Case 18 : displayName = "Network"
            End Select
        End Sub

        Public Sub GetIconFromFilename(ByVal path As String, ByVal size As Integer, ByRef hbitmap As Long, ByRef displayName As String)
            hbitmap = Blank(size)
            GetDisplayNameFromFilename(path, displayName)
        End Sub

        Public Sub GetIconFromName(ByVal name As String, ByVal size As Integer, ByRef hbitmap As Long)
            hbitmap = Blank(size)
        End Sub

        ' A drive ("C:\", "/") shows its path, anything else its last name (either separator).
        Public Sub GetDisplayNameFromFilename(ByVal path As String, ByRef displayName As String)
            Dim name As String = path.TrimEnd("\"c, "/"c)
            displayName = name.Substring(name.LastIndexOfAny(New Char() {"\"c, "/"c}) + 1)
            If displayName = "" Or displayName.EndsWith(":") Then displayName = path
        End Sub

        Public Sub DeleteBitmap(ByVal hbitmap As Long)
            If Type.GetType("Mono.Runtime") Is Nothing Then
                DeleteObject(New IntPtr(hbitmap))
            Else
                GdipDisposeImage(New IntPtr(hbitmap))
            End If
        End Sub

        Public Sub Browse(ByVal hwnd As IntPtr, ByRef folder As String)
            folder = ""
            Using dlg As New FolderBrowserDialog
                If dlg.ShowDialog(Control.FromHandle(hwnd)) = DialogResult.OK Then folder = dlg.SelectedPath
            End Using
        End Sub

        ' No served package reads .lnk files, so a shortcut's target stays unknown.
        Public Sub LnkResolve(ByVal hwnd As IntPtr, ByVal lnkPath As String, ByRef target As String)
            target = ""
        End Sub

        ' WinHelp is Windows only: the help file opens in the desktop's viewer, the topic is not used.
        Public Sub WinHelpA(ByVal hwnd As IntPtr, ByVal helpFile As String, ByVal topic As Integer)
            helpFile = helpFile.Replace("\"c, IO.Path.DirectorySeparatorChar)
            If Not IO.File.Exists(helpFile) Then Return
            Try
                If Environment.OSVersion.Platform = PlatformID.Unix Then
                    Diagnostics.Process.Start("xdg-open", """" & helpFile & """")
                Else
                    Diagnostics.Process.Start(helpFile)
                End If
            Catch ex As System.ComponentModel.Win32Exception ' no viewer
            End Try
        End Sub

    End Class

    ' An unregistered copy in a 30-day trial counted from the first run, whose date is kept in the settings.
    Public Class CLMLicence

        Private Const TrialDays As Integer = 30
        Private m_start As Date

        Public Sub Initialise(ByVal exePath As String, ByVal appName As String, ByVal serialKey As String, ByVal guid As String)
            Dim first As String = GetSetting("DALSATIX FTP Site Manager", "Licence", "FirstRun", "")
            If first = "" Then
                first = Today.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
                SaveSetting("DALSATIX FTP Site Manager", "Licence", "FirstRun", first)
            End If
            ' A date that does not read back, or lies ahead, ends the trial.
            If Not Date.TryParseExact(first, "yyyy-MM-dd", CultureInfo.InvariantCulture, DateTimeStyles.None, m_start) OrElse m_start > Today Then m_start = Date.MinValue
        End Sub

        Public Function IsLimited() As Integer
            Return 1
        End Function

        Public Function IsDemo() As Integer
            Return 1
        End Function

        Public Function GetTimeBoumb() As Integer
            Return TrialDays
        End Function

        Public Function GetDaysLeft() As Integer
            Return Math.Max(0, TrialDays - (Today - m_start).Days)
        End Function

        Public Function isExpired() As Integer
            Return If(GetDaysLeft() = 0, 1, 0)
        End Function

        Public Function GetLicenceeName() As String
            Return ""
        End Function

        Public Function GetLicenceeCompany() As String
            Return ""
        End Function

        Public Function GetSerialNumber() As String
            Return ""
        End Function

        Public Function GetBatchMin() As Integer
            Return 0
        End Function

        Public Function GetBatchMax() As Integer
            Return 0
        End Function

        Public Function GetBatchNumber() As Integer
            Return 0
        End Function

        Public Function Register(ByVal name As String, ByVal company As String, ByVal serial As String, ByVal key As String) As Boolean
            Return False
        End Function

    End Class

    ' The stand-in knows no valid key.
    Public Interface CLMKey
        Function ValidateKey(ByVal key As String) As Boolean
        Function ValidateKeyMinMax(ByVal key As String, ByVal min As Long, ByVal max As Long) As Boolean
        Function ValidateSerialAndAKey(ByVal serial As String, ByVal key As String) As Boolean
    End Interface

    Public Class CLMKeyClass
        Implements CLMKey

        Public Function ValidateKey(ByVal key As String) As Boolean Implements CLMKey.ValidateKey
            Return False
        End Function

        Public Function ValidateKeyMinMax(ByVal key As String, ByVal min As Long, ByVal max As Long) As Boolean Implements CLMKey.ValidateKeyMinMax
            Return False
        End Function

        Public Function ValidateSerialAndAKey(ByVal serial As String, ByVal key As String) As Boolean Implements CLMKey.ValidateSerialAndAKey
            Return False
        End Function

    End Class

End Namespace
