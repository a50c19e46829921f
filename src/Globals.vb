Option Explicit On 

Imports Microsoft.Win32
Imports System.Resources

''' <summary>
''' One saved site entry, filled by LoadConnections from its own registry subkey and written back by
''' SaveConnections. The Short fields useFirewall and passiveMode hold 1 or 0 as flags. keepAlive is
''' a plain count with no unit shown here.
''' </summary>
Public Class FtpConnection
    Public entryName As String
    Public hostName As String
    Public port As Short
    Public username As String
    Public password As String
    Public remoteDir As String
    Public localDir As String
    Public useFirewall As Short
    Public passiveMode As Short
    Public startPage As String
    Public keepAlive As Short

    ''' <summary>
    ''' The defaults give a fresh entry port 21, with firewall and passive mode switched on and
    ''' keepAlive at 20. They cover a dialog's new-entry case; loaded entries overwrite every field.
    ''' </summary>
    Public Sub New()
        entryName = ""
        hostName = ""
        port = 21
        username = ""
        password = ""
        remoteDir = ""
        localDir = ""
        useFirewall = 1
        passiveMode = 1
        startPage = ""
        keepAlive = 20
    End Sub
End Class

''' <summary>
''' Program-wide transfer and firewall options, read from the registry by Load and written back by
''' Save under the same sections and value names.
''' </summary>
Public Class FtpConfig
    Public defTransferMode As XceedFtpLib.EXFRepresentationType
    Public colTextExt As Collection
    Public firewallType As XceedFtpLib.EXFFirewallType
    Public firewallAddress As String
    Public firewallPort As Short
    Public firewallUsername As String
    Public firewallPassword As String
    Public confirmDisconnect As Short
    Public warningFileSize As Long
    Public openOnLocalDblClick As Long

    ''' <summary>
    ''' A missing value falls back to the default written in each GetSetting call. A stored value
    ''' that is not numeric makes CInt raise, since nothing here catches it.
    ''' </summary>
    Public Sub Load()
        Dim vals() As String, val As String, i As Integer
        defTransferMode = CType(CInt(GetSetting("DALSATIX FTP Site Manager", "Config", "defTransferMode", 0)), XceedFtpLib.EXFRepresentationType)
        colTextExt = New Collection
        val = GetSetting("DALSATIX FTP Site Manager", "Config", "textModeExtensions", "html;htm;txt;asp")
        ' Splitting "html;htm;txt;asp" gives four extensions with no leading dot. An empty stored
        ' string yields a single empty extension.
        vals = val.Split(";"c)
        For i = 0 To UBound(vals)
            colTextExt.Add(vals(i))
        Next i
        firewallType = CType(CInt(GetSetting("DALSATIX FTP Site Manager", "Firewall", "firewallType", 0)), XceedFtpLib.EXFFirewallType)
        firewallAddress = GetSetting("DALSATIX FTP Site Manager", "Firewall", "firewallAddress", "")
        firewallPort = CShort(CInt(GetSetting("DALSATIX FTP Site Manager", "Firewall", "firewallPort", 0)))
        firewallUsername = GetSetting("DALSATIX FTP Site Manager", "Firewall", "firewallUsername", "")
        firewallPassword = GetSetting("DALSATIX FTP Site Manager", "Firewall", "firewallPassword", "")
        ' The firewall password is decrypted only when something is stored. Its key argument must
        ' match the one Save passes to Encrypt.
        If firewallPassword <> "" Then firewallPassword = g_crypto.Decrypt(firewallPassword, "DalsaTix.LMFtp.FtpConfig")
        confirmDisconnect = CShort(CInt(GetSetting("DALSATIX FTP Site Manager", "Config", "ConfirmDisconnect", 0)))
        warningFileSize = CInt(GetSetting("DALSATIX FTP Site Manager", "Config", "WarningFileSize", 100000))
        openOnLocalDblClick = CInt(GetSetting("DALSATIX FTP Site Manager", "Config", "OpenOnLocalDblClick", 0))
    End Sub

    ''' <summary>
    ''' Save reverses Load. The extensions are joined with ";" in collection order, so the next Load
    ''' splits them back into the same list.
    ''' </summary>
    Public Sub Save()
        Dim i As Integer, val As String, val2 As String
        SaveSetting("DALSATIX FTP Site Manager", "Config", "defTransferMode", CStr(CInt(defTransferMode)))
        For i = 1 To colTextExt.Count
            If val <> "" Then val = val & ";"
            val = val + colTextExt(i)
        Next i
        SaveSetting("DALSATIX FTP Site Manager", "Config", "textModeExtensions", val)
        SaveSetting("DALSATIX FTP Site Manager", "Firewall", "firewallType", CStr(CInt(firewallType)))
        SaveSetting("DALSATIX FTP Site Manager", "Firewall", "firewallAddress", firewallAddress)
        SaveSetting("DALSATIX FTP Site Manager", "Firewall", "firewallPort", CStr(firewallPort))
        SaveSetting("DALSATIX FTP Site Manager", "Firewall", "firewallUsername", firewallUsername)
        ' An empty password is saved as empty, without going through Encrypt. This matches Load,
        ' which skips Decrypt for an empty value.
        If firewallPassword <> "" Then val2 = g_crypto.Encrypt(firewallPassword, "DalsaTix.LMFtp.FtpConfig") Else val2 = ""
        SaveSetting("DALSATIX FTP Site Manager", "Firewall", "firewallPassword", val2)
        SaveSetting("DALSATIX FTP Site Manager", "Config", "ConfirmDisconnect", CStr(confirmDisconnect))
        SaveSetting("DALSATIX FTP Site Manager", "Config", "WarningFileSize", CStr(warningFileSize))
        SaveSetting("DALSATIX FTP Site Manager", "Config", "OpenOnLocalDblClick", CStr(openOnLocalDblClick))
    End Sub
End Class

Module Globals
    ''' <summary>
    ''' Holds FtpConnection objects keyed by entryName, kept in case-insensitive name order by
    ''' LoadConnections.
    ''' </summary>
    Public g_connections As New Collection
    Public g_ftpConfig As FtpConfig
    Public Const DATE_FORMAT As String = "yyyy-MM-dd HH:mm:ss"
    Public g_crypto As New Crypto(Crypto.Providers.DES)
    Public Function GetTickCount() As Integer
        Return Environment.TickCount
    End Function
    Public g_ftpOperationInProgress As Long = 0
    Public ResMan As ResourceManager

    ''' <summary>
    ''' DET_DESKTOP is fixed at 3, so the values run 0, 1, 3, 4, 5, 6 with 2 unused.
    ''' </summary>
    Public Enum DirEntryType
        DET_FILE
        DET_DIRECTORY
        DET_DESKTOP = 3
        DET_MY_COMPUTER
        DET_MY_DOCUMENTS
        DET_DRIVE
    End Enum

    Public Structure DirEntry
        Dim filename As String
        Dim fullpath As String
        Dim sDate As String
        Dim lSize As Long
        Dim dType As DirEntryType
    End Structure

    ''' <summary>
    ''' Reads "count", then subkeys Connection1..ConnectionN. Each entry is inserted at its sorted
    ''' position instead of being appended. An empty Port, UseFirewall or PassiveMode value makes
    ''' CInt("") raise.
    ''' </summary>
    Public Sub LoadConnections()
        Dim i As Integer, tmpConn As FtpConnection, ftpConn As FtpConnection, j As Integer

        i = CInt(GetSetting("DALSATIX FTP Site Manager", "Connections", "count", "0"))
        ' The loop bound is taken once at the start. Reusing i in the inner search loop below
        ' therefore does not change how many entries are read.
        For j = 1 To i
            ftpConn = New FtpConnection
            ftpConn.entryName = GetSetting("DALSATIX FTP Site Manager", "Connections\Connection" & j, "EntryName", "")
            ftpConn.hostName = GetSetting("DALSATIX FTP Site Manager", "Connections\Connection" & j, "HostName", "")
            ftpConn.port = CShort(CInt(GetSetting("DALSATIX FTP Site Manager", "Connections\Connection" & j, "Port", "")))
            ftpConn.username = GetSetting("DALSATIX FTP Site Manager", "Connections\Connection" & j, "Username", "")
            ' Unlike the firewall password, this value always goes through Decrypt, even when
            ' empty. SaveConnections always encrypts with the same key argument.
            ftpConn.password = g_crypto.Decrypt(GetSetting("DALSATIX FTP Site Manager", "Connections\Connection" & j, "Password", ""), "DalsaTix.LMFtp.Globals")
            ftpConn.remoteDir = GetSetting("DALSATIX FTP Site Manager", "Connections\Connection" & j, "RemoteDir", "")
            ftpConn.localDir = GetSetting("DALSATIX FTP Site Manager", "Connections\Connection" & j, "LocalDir", "")
            ftpConn.useFirewall = CShort(CInt(GetSetting("DALSATIX FTP Site Manager", "Connections\Connection" & j, "UseFirewall", "")))

            ftpConn.passiveMode = CShort(CInt(GetSetting("DALSATIX FTP Site Manager", "Connections\Connection" & j, "PassiveMode", "")))
            ftpConn.startPage = GetSetting("DALSATIX FTP Site Manager", "Connections\Connection" & j, "StartPage", "")
            ftpConn.keepAlive = CShort(CInt(GetSetting("DALSATIX FTP Site Manager", "Connections\Connection" & j, "KeepAlive", "20")))

            ' This finds the first existing entry whose upper-cased name sorts after the new one.
            ' For example, inserting "beta" into ["Alpha", "Gamma"] stops at i = 2 and places it
            ' before "Gamma".
            For i = 1 To g_connections.Count
                tmpConn = CType(g_connections.Item(i), FtpConnection)
                If UCase(tmpConn.entryName) > UCase(ftpConn.entryName) Then Exit For
            Next i
            ' When no later name is found, i ends at Count + 1 and the entry is appended. Since
            ' entryName is also the collection key, a duplicate name makes Add raise.
            If i > g_connections.Count Then
                g_connections.Add(ftpConn, ftpConn.entryName)
            Else
                g_connections.Add(ftpConn, ftpConn.entryName, i)
            End If

        Next j

    End Sub

    ''' <summary>
    ''' The whole section is deleted first. Otherwise ConnectionN subkeys from a longer earlier list
    ''' would stay behind. DeleteSetting raises when the section does not exist yet, which is why
    ''' errors are suppressed for that one call.
    ''' </summary>
    Public Sub SaveConnections()
        Dim i As Integer, ftpConn As FtpConnection
        On Error Resume Next
        DeleteSetting("DALSATIX FTP Site Manager", "Connections")
        On Error GoTo 0
        SaveSetting("DALSATIX FTP Site Manager", "Connections", "count", CStr(g_connections.Count))
        ' Entries are renumbered from 1 in the current collection order, so saved subkey numbers
        ' need not match the ones read.
        For i = 1 To g_connections.Count
            ftpConn = CType(g_connections.Item(i), FtpConnection)
            SaveSetting("DALSATIX FTP Site Manager", "Connections\Connection" & i, "EntryName", ftpConn.entryName)
            SaveSetting("DALSATIX FTP Site Manager", "Connections\Connection" & i, "HostName", ftpConn.hostName)
            SaveSetting("DALSATIX FTP Site Manager", "Connections\Connection" & i, "Port", CStr(ftpConn.port))
            SaveSetting("DALSATIX FTP Site Manager", "Connections\Connection" & i, "Username", ftpConn.username)
            SaveSetting("DALSATIX FTP Site Manager", "Connections\Connection" & i, "Password", g_crypto.Encrypt(ftpConn.password, "DalsaTix.LMFtp.Globals"))
            SaveSetting("DALSATIX FTP Site Manager", "Connections\Connection" & i, "RemoteDir", ftpConn.remoteDir)
            SaveSetting("DALSATIX FTP Site Manager", "Connections\Connection" & i, "LocalDir", ftpConn.localDir)
            SaveSetting("DALSATIX FTP Site Manager", "Connections\Connection" & i, "UseFirewall", CStr(ftpConn.useFirewall))
            SaveSetting("DALSATIX FTP Site Manager", "Connections\Connection" & i, "PassiveMode", CStr(ftpConn.passiveMode))
            SaveSetting("DALSATIX FTP Site Manager", "Connections\Connection" & i, "StartPage", ftpConn.startPage)
            SaveSetting("DALSATIX FTP Site Manager", "Connections\Connection" & i, "KeepAlive", CStr(ftpConn.keepAlive))
        Next i

    End Sub

    ''' <summary>
    ''' "Standard" format always adds two decimals, which are cut off. For example, 1234 becomes
    ''' "1,234.00" and then "1,234".
    ''' </summary>
    Public Function FormatBigNum(ByVal num As Long) As String
        Dim res As String
        res = Format(num, "Standard")
        res = Mid(res, 1, Len(res) - 3)
        Return (res)
    End Function

    ' A file size as the lists show it, in whole KB.
    Public Function FormatSize(ByVal size As Long) As String
        ' Adding 0.5 before CLng pushes fractions upward. For example, 100 bytes gives 0.5977,
        ' which rounds to 1. 1536 bytes gives 2.0, so the result is "2 KB".
        Return FormatBigNum(CLng(size / 1024 + 0.5)) & " " & ResMan.GetString("KB")
    End Function

    ''' <summary>
    ''' A non-numeric string makes CInt raise, and On Error sends it to invalid. A number outside
    ''' 0..65535 takes the same path, so both return False.
    ''' </summary>
    Public Function ValidatePort(ByVal port As String) As Boolean
        Dim p As Integer
        On Error GoTo invalid
        p = CInt(port)
        If p < 0 Or p > 65535 Then GoTo invalid
        Return (True)
invalid:
        Return (False)
    End Function

    ''' <summary>
    ''' Text mode is chosen when the name ends with any configured extension plus a dot, ignoring
    ''' case. "Index.HTML" matches "html". Otherwise the configured default mode is returned.
    ''' </summary>
    Public Function GetRepresentationType(ByVal filename As String) As XceedFtpLib.EXFRepresentationType
        Dim s As String, i As Integer
        ' An error while scanning the extension list is swallowed, and the default mode is
        ' returned instead.
        Try
            For i = 1 To g_ftpConfig.colTextExt.Count
                s = "." + g_ftpConfig.colTextExt.Item(i)
                If UCase(Right(filename, Len(s))) = UCase(s) Then
                    Return XceedFtpLib.EXFRepresentationType.XRT_TEXT
                End If
            Next i
        Catch
            'ignore error
        End Try
        Return (g_ftpConfig.defTransferMode)
    End Function

    ''' <summary>
    ''' The indices are copied into a 1-based Collection. The result keeps the selection as it was
    ''' at the time of the call, whatever later happens to the ListView.
    ''' </summary>
    Public Function CopySelectedIndexCollection(ByVal col As ListView.SelectedIndexCollection) As Collection
        Dim newCol As New Collection, i As Integer
        For i = 0 To col.Count - 1
            newCol.Add(col(i))
        Next i
        Return (newCol)
    End Function
End Module
