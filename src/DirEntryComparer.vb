' Orders ListView rows by the directory entry stored in each row's Tag, serving as an IComparer
' for the list. Compare first places entries by kind, then hands same-kind pairs to the comparison
' picked by SortOrder. m_reverse is 1 or -1, and every nonzero result is that value or its
' negation, so setting Reverse flips the whole order, including the folders-first placement. For
' size, type and date, a pair of directories falls back to the name order.
Option Strict On
Option Explicit On

Imports System.Windows.Forms

Public Class DirEntryComparer
#Region "    Declarations"
  Implements System.Collections.IComparer
  Enum DirEntrySortOrder ' must be consecutive 
    S_NAME = 0
    S_SIZE = 1
    S_TYPE = 2
    S_DATE = 3
  End Enum

  Private m_sortOrder As DirEntrySortOrder = DirEntrySortOrder.S_NAME
  ''' <summary>
  ''' Sign multiplier for every result: 1 for ascending, -1 for descending. The Reverse setter only
  ''' ever stores these two values.
  ''' </summary>
  Private m_reverse As Long = 1
#End Region

#Region "    Properties"
  Public Property SortOrder() As DirEntrySortOrder
    Get
      Return m_sortOrder
    End Get
    Set(ByVal Value As DirEntrySortOrder)
      m_sortOrder = Value
    End Set
  End Property

  Public Property Reverse() As Boolean
    Get
      ' Only 1 and -1 are handled, which matches the only values the setter writes.
      Select Case m_reverse
        Case 1
          Return False
        Case -1
          Return True
      End Select
    End Get
    Set(ByVal Value As Boolean)
      If Value = True Then
        m_reverse = -1
      Else
        m_reverse = 1
      End If
    End Set
  End Property
#End Region

  Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements System.Collections.IComparer.Compare
    Dim de1, de2 As Global.FTPSiteManager.Globals.DirEntry
    Dim item1 As Windows.Forms.ListViewItem = CType(x, Windows.Forms.ListViewItem)
    Dim item2 As Windows.Forms.ListViewItem = CType(y, Windows.Forms.ListViewItem)

    de1 = CType(item1.Tag, Global.FTPSiteManager.Globals.DirEntry)
    de2 = CType(item2.Tag, Global.FTPSiteManager.Globals.DirEntry)

    Dim result As Integer

    ' A nonzero result here means the entries differ in kind, and that decides the order before
    ' any column key is looked at.
    result = CompareFileVsFolder(de1, de2)
    If Not result = 0 Then Return result

    ' If m_sortOrder holds a value outside the enum, no Case matches and the function returns the
    ' default 0.
    Select Case m_sortOrder
      Case DirEntrySortOrder.S_NAME
        Return CompareByFilename(de1, de2)
      Case DirEntrySortOrder.S_DATE
        Return CompareByDate(de1, de2)
      Case DirEntrySortOrder.S_SIZE
        Return CompareBySize(de1, de2)
      Case DirEntrySortOrder.S_TYPE
        Return CompareByType(de1, de2, item1, item2)
    End Select

  End Function

  ' Always sort folders to the top. Return nonzero if 1 is a folder and 2 is a file
  Private Function CompareFileVsFolder(ByVal de1 As Global.FTPSiteManager.Globals.DirEntry, _
              ByVal de2 As Global.FTPSiteManager.Globals.DirEntry) As Integer
    ' Two entries of the same kind other than drives return 0, so the column key decides. Two
    ' drives fall through to the path comparison further down.
    If de1.dType = de2.dType And de1.dType <> Globals.DirEntryType.DET_DRIVE Then
      Return 0
    ElseIf de1.dType = Global.FTPSiteManager.Globals.DirEntryType.DET_FILE Then
      ' Files sort after every other kind. For example, a file against a directory with m_reverse
      ' = 1 returns 1, which puts the file below the directory.
      Return CInt(m_reverse)
    ElseIf de2.dType = Global.FTPSiteManager.Globals.DirEntryType.DET_FILE Then
      Return CInt(-m_reverse)


    ElseIf de1.dType = Global.FTPSiteManager.Globals.DirEntryType.DET_MY_COMPUTER Then
      ' Among the entries that are not files, My Computer comes first, then My Documents. Drives
      ' and directories only reach the later branches when neither of these is involved.
      Return CInt(-m_reverse)
    ElseIf de2.dType = Global.FTPSiteManager.Globals.DirEntryType.DET_MY_COMPUTER Then
      Return CInt(m_reverse)
    ElseIf de1.dType = Global.FTPSiteManager.Globals.DirEntryType.DET_MY_DOCUMENTS Then
      Return CInt(-m_reverse)
    ElseIf de2.dType = Global.FTPSiteManager.Globals.DirEntryType.DET_MY_DOCUMENTS Then
      Return CInt(m_reverse)
    ElseIf de1.dType = Global.FTPSiteManager.Globals.DirEntryType.DET_DRIVE And de2.dType = Global.FTPSiteManager.Globals.DirEntryType.DET_DRIVE Then
      ' Drives are ordered by their upper-cased full path. For example, "C:\" against "D:\" takes
      ' the "<" branch and returns -m_reverse.
      If de1.fullpath.ToUpper = de2.fullpath.ToUpper Then
        Return 0
      ElseIf de1.fullpath.ToUpper > de2.fullpath.ToUpper Then
        Return CInt(m_reverse)
      ElseIf de1.fullpath.ToUpper < de2.fullpath.ToUpper Then
        Return CInt(-m_reverse)
      End If
    End If

    Return 0
  End Function

  ' Filename comparison (case insensitive)
  Private Function CompareByFilename(ByVal de1 As Global.FTPSiteManager.Globals.DirEntry, _
         ByVal de2 As Global.FTPSiteManager.Globals.DirEntry) As Integer
    ' Both names are upper-cased, so letter case does not affect the order.
    If UCase$(de1.filename) = UCase$(de2.filename) Then
      Return 0
    ElseIf UCase$(de1.filename) < UCase$(de2.filename) Then
      Return CInt(-m_reverse)
    ElseIf UCase$(de1.filename) > UCase$(de2.filename) Then
      Return CInt(m_reverse)
    End If

  End Function

  ' size comparison. for folders, resort to filename
  Private Function CompareBySize(ByVal de1 As Global.FTPSiteManager.Globals.DirEntry, _
         ByVal de2 As Global.FTPSiteManager.Globals.DirEntry) As Integer
    ' Entries reaching here are already the same kind, so this branch covers pairs of directories.
    ' Other pairs are compared by lSize.
    If de1.dType = Global.FTPSiteManager.Globals.DirEntryType.DET_DIRECTORY And _
       de2.dType = Global.FTPSiteManager.Globals.DirEntryType.DET_DIRECTORY Then
      Return CompareByFilename(de1, de2)
    End If

    ' The smaller size sorts first when ascending. For example, sizes 10 and 20 return -m_reverse.
    If de1.lSize = de2.lSize Then
      Return 0
    ElseIf de1.lSize < de2.lSize Then
      Return CInt(-m_reverse)
    ElseIf de1.lSize > de2.lSize Then
      Return CInt(m_reverse)
    End If

  End Function

  ' Compare by type column. for folders, resort to filename
  Private Function CompareByType(ByVal de1 As Global.FTPSiteManager.Globals.DirEntry, _
         ByVal de2 As Global.FTPSiteManager.Globals.DirEntry, _
         ByVal li1 As ListViewItem, ByVal li2 As ListViewItem) As Integer

    If de1.dType = Global.FTPSiteManager.Globals.DirEntryType.DET_DIRECTORY And _
       de2.dType = Global.FTPSiteManager.Globals.DirEntryType.DET_DIRECTORY Then
      Return CompareByFilename(de1, de2)
    End If

    ' The type text is read from subitem index 2. When either row has fewer than three subitems,
    ' the two rows compare as equal.
    If li1.SubItems.Count < 3 Or li2.SubItems.Count < 3 Then
      Return 0
    Else
      If li1.SubItems.Item(2).Text = li2.SubItems.Item(2).Text Then
        Return 0
      ElseIf li1.SubItems.Item(2).Text > li2.SubItems.Item(2).Text Then
        Return CInt(m_reverse)
      ElseIf li1.SubItems.Item(2).Text < li2.SubItems.Item(2).Text Then
        Return CInt(-m_reverse)
      End If
    End If

    Return 0

  End Function

  ' date comparison. for folders, resort to filename
  Private Function CompareByDate(ByVal de1 As Global.FTPSiteManager.Globals.DirEntry, _
         ByVal de2 As Global.FTPSiteManager.Globals.DirEntry) As Integer
    If de1.dType = Global.FTPSiteManager.Globals.DirEntryType.DET_DIRECTORY And _
       de2.dType = Global.FTPSiteManager.Globals.DirEntryType.DET_DIRECTORY Then
      Return CompareByFilename(de1, de2)
    End If

    ' The sDate values are compared directly, and the smaller one sorts first when ascending.
    If de1.sDate = de2.sDate Then
      Return 0
    ElseIf de1.sDate < de2.sDate Then
      Return CInt(-m_reverse)
    ElseIf de1.sDate > de2.sDate Then
      Return CInt(m_reverse)
    End If

  End Function
End Class
