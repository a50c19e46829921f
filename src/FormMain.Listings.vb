' Builds the local and remote file listings for the main form and tracks whether FTP, transfer or
' delete work is running. FtpOperationInProgress is a nesting counter: callers set it True before
' an FTP call and False after, and CheckControlContext runs only on the first entry and the last
' exit. GetRemoteFiles starts a folder listing, and the control's ListingFolderItem event appends
' each entry to colRemoteFiles. RefreshLocalFiles turns GetLocalFiles results into list view
' items. GetImageIndex caches one icon per key in both image lists, after InitBitmaps has filled
' them once.
Imports XceedFtpLib
Imports Microsoft.Win32
Imports System.Runtime.InteropServices

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form



#Region "Monitor Access"
    ''' <summary>
    ''' The getter reports busy from the control's state or from the counter. If reading the state
    ''' throws, it returns False and the counter is ignored. Setting True adds one level and setting
    ''' False removes one, so the calls must come in pairs.
    ''' </summary>
    Private Property FtpOperationInProgress() As Boolean
        ' we can check "CurrentState" property in some cases. If not or to enhance 
        ' performence we check a flag which we set and clear as needed. That flag
        ' might get out of sync so the actual Ftp state gets checked first.
        Get
            Try
                ' better to be safe than sorry here
                If AxXceedFtp1.CurrentState <> EXFState.nullEXFState And _
                   AxXceedFtp1.CurrentState <> EXFState.XCPT_IDLE And _
                   AxXceedFtp1.CurrentState <> EXFState.XCPT_NOTCONNECTED OrElse _
                   g_ftpOperationInProgress > 0 Then
                    Return True
                Else
                    Return False
                End If
            Catch
                Return False
            End Try

        End Get
        Set(ByVal Value As Boolean)
            ' Example: two nested True sets bring the counter to 2. The first False leaves 1 and
            ' does nothing else. The second reaches 0, logs Ready and refreshes the controls.
            If Value Then
                g_ftpOperationInProgress += 1
                If g_ftpOperationInProgress = 1 Then
                    CheckControlContext()
                End If
            Else
                ' An unpaired False throws here rather than letting the counter go below zero.
                If g_ftpOperationInProgress = 0 Then
                    Throw New Exception("Abort requested but no operation is in progress")
                End If
                g_ftpOperationInProgress -= 1
                If g_ftpOperationInProgress = 0 Then
                    LogFtpOperation(ResMan.GetString("Ready"))
                    CheckControlContext()
                End If
            End If
        End Set
    End Property
    ''' <summary>
    ''' m_transferStart doubles as the flag: a nonzero tick count means a transfer is running.
    ''' Setting True records the start tick and resets every progress label and bar before showing
    ''' the dialog. Setting False zeroes the tick and marks the dialog complete.
    ''' </summary>
    Private Property TransferInProgress() As Boolean
        Get
            If m_transferStart > 0 Then
                Return True
            Else
                Return False
            End If
        End Get
        Set(ByVal Value As Boolean)
            If Value Then
                m_transferStart = GetTickCount()
                m_lastUpdate = m_transferStart
                m_frmProgress.lblFilename.Text = ResMan.GetString("NA")
                m_frmProgress.lblAllBytes.Text = ResMan.GetString("NA")
                m_frmProgress.lblAllFiles.Text = ResMan.GetString("NA")
                m_frmProgress.lblAllTime.Text = ResMan.GetString("NA")
                m_frmProgress.lblCurrentBytes.Text = ResMan.GetString("NA")
                m_frmProgress.lblCurrentTime.Text = ResMan.GetString("NA")
                m_frmProgress.pbCurrent.Value = 0
                m_frmProgress.pbAll.Value = 0
                ' Resetting the running byte total makes the totals of a new transfer start from
                ' zero.
                m_totalTransfered = 0
                m_frmProgress.TransferComplete = False
                m_frmProgress.Show()
            Else
                m_transferStart = 0
                m_frmProgress.TransferComplete = True
            End If
        End Set
    End Property
    ''' <summary>
    ''' The getter reads the dialog's visibility, not a flag. It therefore stays True after a False
    ''' set until the delete-progress form is hidden.
    ''' </summary>
    Private Property DeleteInProgress() As Boolean
        Get
            Return m_frmDeleteProgress.Visible

        End Get
        Set(ByVal Value As Boolean)
            If Value Then
                m_frmDeleteProgress.lblFile.Text = ResMan.GetString("NA")
                m_frmDeleteProgress.DeleteComplete = False
                m_frmDeleteProgress.Show()
            Else
                m_frmDeleteProgress.DeleteComplete = True
            End If
        End Set
    End Property

#End Region


    Private Sub LogFtpOperation(ByVal log As String)
        StatusBarPanel1.Text = log
    End Sub

    ''' <summary>
    ''' Looks up a localized text under the key "XCeedMsg_" plus the error number; errNum 5, for
    ''' example, gives the key "XCeedMsg_5". When GetString finds no such key it returns Nothing,
    ''' and the English text from the control is used instead.
    ''' </summary>
    Private Function TranslateXceedMsg(ByVal englishMsg As String, ByVal errNum As Integer) As String
        Dim converted As String
        ' in case they give us back a number we do not expect. Rather then showing
        ' nothing, just return englishMsg
        converted = ResMan.GetString("XCeedMsg_" & errNum)
        If Not converted Is Nothing Then
            Return converted
        End If
        Return englishMsg
    End Function

    ''' <summary>
    ''' Unless force is set, Disconnect refuses while the control is neither idle nor not connected,
    ''' and it asks the user first when confirm is set. Force skips both checks and suppresses the
    ''' error boxes.
    ''' </summary>
    Private Sub Disconnect(ByVal confirm As Boolean, Optional ByVal force As Boolean = False)
        Dim yesno As MsgBoxResult
        If Not force AndAlso AxXceedFtp1.CurrentState <> EXFState.XCPT_IDLE AndAlso AxXceedFtp1.CurrentState <> EXFState.XCPT_NOTCONNECTED Then
            MsgBox(ResMan.GetString("FtpOperationInProgess"), MsgBoxStyle.Exclamation)
        Else
            If confirm = True And Not force Then
                yesno = MsgBox(ResMan.GetString("DisconnectNow"), MsgBoxStyle.YesNo Or MsgBoxStyle.Question)
                If yesno <> MsgBoxResult.Yes Then
                    Return
                End If
            End If
            Try
                ' The connection is cleared before the call, so it is forgotten even if Disconnect
                ' throws.
                m_currentCon = Nothing
                AxXceedFtp1.Disconnect()
            Catch ex As COMException
                ' COM failures pass their ErrorCode so TranslateXceedMsg can map the code to a
                ' localized message.
                If Not force Then MsgBox(ResMan.GetString("DisconnectFailed") & vbCrLf & vbCrLf & ResMan.GetString("ServerMsg") & vbCrLf & TranslateXceedMsg(ex.Message, ex.ErrorCode), MsgBoxStyle.Critical)
            Catch ex As Exception
                If Not force Then MsgBox(ResMan.GetString("DisconnectFailed") & vbCrLf & vbCrLf & ResMan.GetString("ServerMsg") & vbCrLf & ex.Message, MsgBoxStyle.Critical)
            End Try
            ' These steps run after either success or a caught failure, so the form always returns
            ' to its not-connected view.
            StatusBarPanel2.Text = ResMan.GetString("NotConnected")
            SwitchToRootRemote()
            RefreshRemoteFiles()
            CheckControlContext()
        End If
    End Sub


    Private Function GetCurrentDrive() As String
        ' Example: a local directory of "c:\temp\" gives "C". A virtual location such as
        ' "<DESKTOP>" gives "<".
        Return UCase$(Mid$(GetLocalDirectory, 1, 1))
    End Function
    Private Function GetCurrentDriveIndex() As Integer
        ' The index is zero-based from A, so "C" gives 67 - 65 = 2. "<" would give 60 - 65 = -5.
        Return Asc(GetCurrentDrive().ToUpper()) - Asc("A")
    End Function

    Private Function GetLocalDirectory() As String
        Return LmSystemCombo1.CurrentDir()
    End Function
    Private Function GetRemoteDirectory() As String
        Return cboRemoteDir.Text
    End Function
    Private Sub GetRemoteFiles(ByVal path As String, ByVal append As Boolean)
        ' Without append, the collection and the relative path prefix start fresh. With append,
        ' new entries are added after the existing ones under the current relativeRemotePath.
        If Not append Then
            colRemoteFiles = New Collection
            relativeRemotePath = ""
        End If
        ' The Finally releases the counter level even if ListFolderContents throws, so
        ' FtpOperationInProgress cannot stay raised.
        Try
            FtpOperationInProgress = True
            LogFtpOperation(ResMan.GetString("FtpRemoteListing"))
            AxXceedFtp1.ListFolderContents(path)
        Finally
            FtpOperationInProgress = False
        End Try
    End Sub
    Private Sub AxXceedFtp1_ListingFolderItem(ByVal sender As Object, ByVal e As AxXceedFtpLib.DXceedFtpEvents_ListingFolderItemEvent) Handles AxXceedFtp1.ListingFolderItem
        Dim de As DirEntry
        ' The current-folder and parent-folder entries are not listed.
        If (e.sName = ".") Or (e.sName = "..") Then Return

        ' Remote entries are named relative to the listing root and have no fullpath, so
        ' GetImageIndex identifies them by filename.
        de.filename = relativeRemotePath & e.sName
        de.fullpath = Nothing
        If e.eItemType = XceedFtpLib.EXFFolderItemType.XFIT_DIRECTORY Then
            de.dType = DirEntryType.DET_DIRECTORY
            de.lSize = 0
        Else
            de.dType = DirEntryType.DET_FILE
            de.lSize = e.lFileSize
        End If
        de.sDate = Format(e.dtDate, DATE_FORMAT)
        colRemoteFiles.Add(de)
    End Sub
    Private Sub GetLocalFiles(ByRef colFiles As Collection, ByVal path As String, ByVal append As Boolean)
        Dim de As DirEntry
        Dim filename As String

        ' colFiles is ByRef so that a collection created here replaces the caller's variable.
        If Not append Then
            colFiles = New Collection
        End If


        If path = "<DESKTOP>" Then
            ' The desktop case always starts a new collection, whatever append says. It lists the
            ' user's desktop first, then appends the all-users desktop found in the registry.
            GetLocalFiles(colFiles, Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory) & System.IO.Path.DirectorySeparatorChar, False)
            Try
                Dim MyRegKey As RegistryKey
                Dim commondesktop As String

                ' If the subkey cannot be opened, MyRegKey is Nothing and the empty Catch swallows
                ' the resulting exception, leaving only the user's desktop entries.
                MyRegKey = Registry.LocalMachine.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Explorer\Shell Folders", False)

                commondesktop = CStr(MyRegKey.GetValue("Common Desktop") + "\")
                MyRegKey.Close()
                GetLocalFiles(colFiles, commondesktop, True)
            Catch
            End Try
        Else
            ' path must end in the separator because names are appended directly, e.g. "C:\data\" & "a.txt".
            ' Dir keeps one search state, so no other Dir search may start inside this loop.
            filename = Dir(path & "*.*", FileAttribute.Directory + FileAttribute.Normal + FileAttribute.Hidden)
            ' Dir returns an empty string when no more names match, which ends the loop.
            Do While filename <> ""
                de = New DirEntry
                ' Names are built relative to the listing root: with relativeLocalPath "sub" and
                ' file "a.txt", the name is "sub\a.txt".
                If relativeLocalPath <> "" Then
                    de.filename = relativeLocalPath & "\" & filename
                Else
                    de.filename = filename
                End If
                de.fullpath = path & filename
                ' A nonzero result of the attribute And counts as True for folders. Folders get
                ' size 0 and their creation time; files get their length and FileDateTime.
                If GetAttr(path & filename) And FileAttribute.Directory Then
                    Dim dirInfo As System.IO.DirectoryInfo
                    dirInfo = New System.IO.DirectoryInfo(path & filename)
                    de.dType = DirEntryType.DET_DIRECTORY
                    de.lSize = 0
                    de.sDate = Format(dirInfo.CreationTime, DATE_FORMAT)
                    ' Directory paths end in the separator, matching the form used for path above.
                    de.fullpath = de.fullpath & System.IO.Path.DirectorySeparatorChar
                Else
                    de.dType = DirEntryType.DET_FILE
                    de.lSize = FileLen(path & filename)
                    de.sDate = Format(FileDateTime(path & filename), DATE_FORMAT)
                End If
                colFiles.Add(de)
                filename = Dir()
            Loop

        End If
    End Sub
    Public Sub InitBitmaps()
        ' Once the lists hold any image this returns at once, so the fixed entries are added only
        ' once.
        If imgIconsSmall.Images.Count > 0 Then Return
        ' Each handle from the extractor is copied into an image list by Bitmap.FromHbitmap and
        ' then released with DeleteBitmap. The small and large lists are filled in the same order,
        ' so one index names the same icon in both.
        Dim hbitmap As Long
        imgIconsSmall.ColorDepth = ColorDepth.Depth32Bit
        imgIconsSmall.ImageSize = New Size(16, 16)
        ' White pixels are drawn as transparent in both lists.
        imgIconsSmall.TransparentColor = Color.FromArgb(255, 255, 255)
        imgIconsLarge.ColorDepth = ColorDepth.Depth32Bit
        imgIconsLarge.ImageSize = New Size(32, 32)
        imgIconsLarge.TransparentColor = Color.FromArgb(255, 255, 255)

        'shd be same as desktop
        m_iconExtractor.GetIconFromCLSID(0, 0, hbitmap, permanentDisplayNames(0))
        imgIconsSmall.Images.Add(Bitmap.FromHbitmap(New IntPtr(hbitmap)))
        m_iconExtractor.DeleteBitmap(hbitmap)
        ' The argument 0 produces the image added to the small list and -1 the one added to the
        ' large list; the same pattern repeats for every pair below.
        m_iconExtractor.GetIconFromCLSID(0, -1, hbitmap, permanentDisplayNames(0))
        imgIconsLarge.Images.Add(Bitmap.FromHbitmap(New IntPtr(hbitmap)))
        m_iconExtractor.DeleteBitmap(hbitmap)

        'my documents
        m_iconExtractor.GetIconFromCLSID(5, 0, hbitmap, permanentDisplayNames(1))
        imgIconsSmall.Images.Add(Bitmap.FromHbitmap(New IntPtr(hbitmap)))
        m_iconExtractor.DeleteBitmap(hbitmap)
        m_iconExtractor.GetIconFromCLSID(5, -1, hbitmap, permanentDisplayNames(1))
        imgIconsLarge.Images.Add(Bitmap.FromHbitmap(New IntPtr(hbitmap)))
        m_iconExtractor.DeleteBitmap(hbitmap)

        'my computer
        m_iconExtractor.GetIconFromCLSID(17, 0, hbitmap, permanentDisplayNames(2))
        imgIconsSmall.Images.Add(Bitmap.FromHbitmap(New IntPtr(hbitmap)))
        m_iconExtractor.DeleteBitmap(hbitmap)
        m_iconExtractor.GetIconFromCLSID(17, -1, hbitmap, permanentDisplayNames(2))
        imgIconsLarge.Images.Add(Bitmap.FromHbitmap(New IntPtr(hbitmap)))
        m_iconExtractor.DeleteBitmap(hbitmap)

        'directory #1
        Dim displayName As String
        ' This entry's icon comes from the Program Files folder path rather than from a numbered
        ' lookup. The returned displayName is not used afterwards.
        m_iconExtractor.GetIconFromFilename(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), 0, hbitmap, displayName)
        imgIconsSmall.Images.Add(Bitmap.FromHbitmap(New IntPtr(hbitmap)))
        m_iconExtractor.DeleteBitmap(hbitmap)
        m_iconExtractor.GetIconFromFilename(Environment.GetFolderPath(Environment.SpecialFolder.ProgramFiles), -1, hbitmap, displayName)
        imgIconsLarge.Images.Add(Bitmap.FromHbitmap(New IntPtr(hbitmap)))
        m_iconExtractor.DeleteBitmap(hbitmap)

        'directory #2
        m_iconExtractor.GetIconFromCLSID(18, 0, hbitmap, displayName)
        imgIconsSmall.Images.Add(Bitmap.FromHbitmap(New IntPtr(hbitmap)))
        m_iconExtractor.DeleteBitmap(hbitmap)
        m_iconExtractor.GetIconFromCLSID(18, -1, hbitmap, displayName)
        imgIconsLarge.Images.Add(Bitmap.FromHbitmap(New IntPtr(hbitmap)))
        m_iconExtractor.DeleteBitmap(hbitmap)

        ' Both views share the same lists, so an image index means the same icon in either view.
        lvwLocal.SmallImageList = imgIconsSmall
        lvwLocal.LargeImageList = imgIconsLarge

        lvwRemote.SmallImageList = imgIconsSmall
        lvwRemote.LargeImageList = imgIconsLarge

    End Sub
    ''' <summary>
    ''' Special types and folders return fixed indexes. Other entries are cached by key:
    ''' "&lt;NONE&gt;" for no extension, the full path for .EXE, .LNK and drives, and otherwise the
    ''' uppercase extension. On a miss, small and large icons are extracted and added together, and
    ''' the new index is cached.
    ''' </summary>
    Private Function GetImageIndex(ByVal de As DirEntry, ByRef displayName As String, ByVal remote As Boolean) As Integer
        Dim hbitmap As Long

        Dim path As String
        Dim fileInfo As System.IO.FileInfo
        Dim extension As String
        Dim imgIndex As Integer

        If remote Then
            ' Remote entries carry no fullpath, so their filename serves as the path.
            path = de.filename
        Else
            path = de.fullpath
        End If

        If de.dType = DirEntryType.DET_DESKTOP Then
            ' displayName is set only for local entries; for remote ones the caller's value is
            ' left as it was.
            If Not remote Then displayName = de.filename
            Return IMAGE_INDEXES.IMG_DESKTOP
        ElseIf de.dType = DirEntryType.DET_MY_DOCUMENTS Then
            If Not remote Then displayName = de.filename
            Return IMAGE_INDEXES.IMG_MY_DOCUMENTS
        ElseIf de.dType = DirEntryType.DET_MY_COMPUTER Then
            If Not remote Then displayName = de.filename
            Return IMAGE_INDEXES.IMG_MY_COMPUTER
        ElseIf de.dType = DirEntryType.DET_DIRECTORY Then
            If Not remote Then displayName = de.filename
            Return IMAGE_INDEXES.IMG_FOLDER
        End If

        fileInfo = New System.IO.FileInfo(path)
        extension = fileInfo.Extension.ToUpper
        If extension = "" Then
            extension = "<NONE>"
        ElseIf extension = ".EXE" Then
            extension = path
        ElseIf extension = ".LNK" Then
            extension = path
        Else
            ' Example: "report.txt" and "notes.TXT" both map to ".TXT" and share one cached icon.
            extension = fileInfo.Extension.ToUpper
        End If

        ' Drive entries are keyed by their own path, overriding the extension chosen above, so
        ' each drive gets its own icon.
        If de.dType = DirEntryType.DET_DRIVE Then
            extension = path
        End If
        imgIndex = -1
        Try
            ' Collection.Item throws on a missing key. The empty Catch leaves imgIndex at -1,
            ' which marks a cache miss.
            imgIndex = colExtensions.Item(extension)
        Catch ex As Exception
        End Try
        If imgIndex <> -1 Then
            If Not remote Then
                ' On a cache hit, a local entry still needs its own shell display name, even
                ' though its icon is shared.
                m_iconExtractor.GetDisplayNameFromFilename(path, displayName)
            End If
            Return imgIndex
        End If
        If remote Then
            ' Remote items have no local file, so their icon is looked up by name only and
            ' displayName is not filled.
            m_iconExtractor.GetIconFromName(path, 0, hbitmap)
        Else
            m_iconExtractor.GetIconFromFilename(path, 0, hbitmap, displayName)
        End If

        imgIconsSmall.Images.Add(Bitmap.FromHbitmap(New IntPtr(hbitmap)))
        m_iconExtractor.DeleteBitmap(hbitmap)
        If remote Then
            m_iconExtractor.GetIconFromName(path, -1, hbitmap)
        Else
            m_iconExtractor.GetIconFromFilename(path, -1, hbitmap, displayName)
        End If
        imgIconsLarge.Images.Add(Bitmap.FromHbitmap(New IntPtr(hbitmap)))
        m_iconExtractor.DeleteBitmap(hbitmap)

        ' The new small-list index also fits the large list, because both lists grow by one image
        ' together.
        colExtensions.Add(imgIconsSmall.Images.Count - 1, extension)
        Return imgIconsSmall.Images.Count - 1
    End Function

    Private Sub RefreshLocalFiles()
        Dim colFiles As Collection
        Dim i As Integer
        Dim lvwItem As System.Windows.Forms.ListViewItem
        Dim drives() As String
        Dim drive As String
        Dim imgIdx As Integer
        Dim displayName As String
        Dim de As DirEntry
        Dim upfolder As System.IO.DirectoryInfo

        If imgIconsSmall.Images.Count = 0 Then
            InitBitmaps()
        End If

        ' A leading "<" marks a virtual location rather than a directory path.
        If Mid$(LmSystemCombo1.CurrentDir, 1, 1) = "<" Then
            Select Case LmSystemCombo1.CurrentDir
                Case "<DESKTOP>"
                    ' The desktop jumps into the Else branch, so it is listed like a folder, with
                    ' two extra entries added first.
                    GoTo CONSTRUCTREGULARCOLLECTION
                Case "<MY.COMPUTER>"
                    lvwLocal.Items.Clear()
                    drives = System.IO.Directory.GetLogicalDrives()
                    i = 0
                    For Each drive In drives
                        de = New DirEntry
                        de.dType = DirEntryType.DET_DRIVE
                        de.fullpath = drive
                        de.lSize = 0
                        de.sDate = ""
                        ' The shell display name from GetImageIndex becomes both the item text and
                        ' the entry's filename.
                        imgIdx = GetImageIndex(de, displayName, False)
                        de.filename = displayName
                        lvwItem = lvwLocal.Items.Add(displayName)
                        lvwItem.ImageIndex = imgIdx
                        lvwItem.Tag = de
                        lvwItem.SubItems.Add("")
                        i += 1
                    Next
                    Return
                Case "<MY.NETWORK.PLACES>"
                    Return
            End Select

        Else
CONSTRUCTREGULARCOLLECTION:
            colFiles = New Collection
            GetLocalFiles(colFiles, GetLocalDirectory, False)

            lvwLocal.Items.Clear()
            ' On the desktop, My Documents and My Computer items come first and use fixed image
            ' indexes. The My Computer entry has an empty fullpath.
            If GetLocalDirectory() = "<DESKTOP>" Then
                lvwItem = lvwLocal.Items.Add(permanentDisplayNames(1))
                lvwItem.ImageIndex = IMAGE_INDEXES.IMG_MY_DOCUMENTS
                de = New DirEntry
                de.dType = DirEntryType.DET_MY_DOCUMENTS
                de.filename = permanentDisplayNames(1)
                de.fullpath = Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & System.IO.Path.DirectorySeparatorChar
                de.lSize = 0
                upfolder = New System.IO.DirectoryInfo(de.fullpath)
                de.sDate = Format(upfolder.CreationTime, DATE_FORMAT)
                lvwItem.Tag = de
                lvwItem.SubItems.Add("")
                lvwItem.SubItems.Add(ResMan.GetString("SystemFolder"))
                lvwItem = lvwLocal.Items.Add(permanentDisplayNames(2))
                lvwItem.ImageIndex = IMAGE_INDEXES.IMG_MY_COMPUTER
                de = New DirEntry
                de.dType = DirEntryType.DET_MY_COMPUTER
                de.filename = permanentDisplayNames(2)
                de.fullpath = ""
                de.lSize = 0
                de.sDate = ""
                lvwItem.Tag = de
                lvwItem.SubItems.Add("")
                lvwItem.SubItems.Add(ResMan.GetString("SystemFolder"))
            End If
            For i = 1 To colFiles.Count

                ' Collection indexing is 1-based, which is why the loop runs from 1 to Count.
                de = colFiles(i)
                imgIdx = GetImageIndex(de, displayName, False)
                lvwItem = New ListViewItem(displayName, imgIdx)
                ' Subitem order is size (empty for folders), type, then date. Both entry types
                ' must add the same columns in this order.
                If de.dType = DirEntryType.DET_DIRECTORY Then
                    lvwItem.SubItems.Add("")
                ElseIf de.dType = DirEntryType.DET_FILE Then
                    lvwItem.SubItems.Add(FormatSize(de.lSize))
                End If
                If de.dType = DirEntryType.DET_FILE Then
                    lvwItem.SubItems.Add(GetFileType(de.filename))
                Else
                    lvwItem.SubItems.Add(ResMan.GetString("FileFolder"))
                End If
                lvwItem.SubItems.Add(de.sDate)
                lvwItem.Tag = de
                lvwLocal.Items.Add(lvwItem)
            Next
            ' Assigning a sorter sorts the items once. Clearing it right after stops automatic
            ' re-sorting when items are later added or changed.
            lvwLocal.ListViewItemSorter = localSorter
            lvwLocal.ListViewItemSorter = Nothing
        End If

    End Sub

    ''' <summary>
    ''' Builds entries from absolute paths. A path that exists as a directory becomes a folder entry
    ''' with a trailing separator; anything else is treated as a file, and FileLen throws if the
    ''' file is missing. Example: an existing folder "C:\data" gives fullpath "C:\data\" and
    ''' filename "data".
    ''' </summary>
    Public Function CreateDirEntryCollectionFromFilenames(ByRef filenames() As String) As Collection
        Dim colFiles As Collection
        Dim de As DirEntry
        Dim i As Integer
        colFiles = New Collection

        For i = 0 To filenames.Length() - 1
            de = New DirEntry
            If System.IO.Directory.Exists(filenames(i)) Then
                de.dType = DirEntryType.DET_DIRECTORY
                de.fullpath = filenames(i) & System.IO.Path.DirectorySeparatorChar
                de.lSize = 0
                Dim fileinfo As System.IO.DirectoryInfo
                fileinfo = New System.IO.DirectoryInfo(filenames(i))
                de.sDate = Format(fileinfo.CreationTime, DATE_FORMAT)
            Else
                de.dType = DirEntryType.DET_FILE
                de.fullpath = filenames(i)
                de.lSize = FileLen(filenames(i))
                de.sDate = Format(FileDateTime(filenames(i)), DATE_FORMAT)
            End If
            de.filename = System.IO.Path.GetFileName(filenames(i))
            colFiles.Add(de)
        Next
        Return colFiles
    End Function
    ''' <summary>
    ''' Upload needs a live connection and at least one selected local item. The DirEntry stored in
    ''' each selected item's Tag is collected in the order of the copied index collection and handed
    ''' to RemoteUploadFiles.
    ''' </summary>
    Private Sub mnuLocalUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLocalUpload.Click, butUploadXP.Click, butLocalUploadXP.Click
        Dim colSelectedIndexes As Collection
        Dim colDir As Collection
        Dim de As DirEntry
        If Not CurrentlyConnected() Then
            Exit Sub
        End If

        If LocalSelection() = LMFTP_SELECTION_TYPE.NONE Then
            MsgBox(ResMan.GetString("OneOrMoreItemRequired"), MsgBoxStyle.Exclamation)
            m_checkForStartPage = False
            Return
        End If
        ' The selected indexes are copied into a 1-based Collection before the loop, which reads
        ' them with Item(i) from 1 to Count.
        colSelectedIndexes = CopySelectedIndexCollection(lvwLocal.SelectedIndices)
        colDir = New Collection
        Dim i As Integer
        For i = 1 To colSelectedIndexes.Count()
            de = lvwLocal.Items(CInt(colSelectedIndexes.Item(i))).Tag
            colDir.Add(de)
        Next
        RemoteUploadFiles(colDir)
    End Sub
    Private Sub mnuLocalRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mnuLocalRefresh.Click, butLocalRefreshXP.Click
        ' The list is rebuilt from disk before focus returns to the local pane.
        RefreshLocalFiles()
        GiveLocalFocus()
    End Sub



End Class
