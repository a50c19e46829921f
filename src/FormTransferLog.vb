' A dialog that gathers entries that failed during a transfer and lets the user choose which to
' retry. Callers feed failures in through PushDirEntry and can check ShowRequired to see whether
' any failed file needs showing. Each retry button fills RetriesCollection and closes the form,
' and the close button clears it, so the caller reads it after closing.
Option Strict Off
Option Explicit On 
Partial Public Class FormTransferLog
	Inherits System.Windows.Forms.Form
	Private m_frmmain As FormMain

	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

	End Sub

	Public Sub New(ByVal frmmain As FormMain)
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		m_frmmain = frmmain
	End Sub

	Private m_colFailed As New Collection
	''' <summary>
	''' Every failed entry is kept for retrying, but only non-directory entries get a list row, with
	''' line breaks stripped from the error text.
	''' </summary>
	Friend Sub PushDirEntry(ByRef de As Globals.DirEntry, ByVal errorMsg As String)
		m_colFailed.Add(de)
		If de.dType <> Globals.DirEntryType.DET_DIRECTORY Then
			Dim item As ListViewItem = lvwLog.Items.Add(de.filename)
			item.SubItems.Add(Replace(errorMsg, vbCrLf, ""))
			item.Tag = de
		End If
	End Sub

	''' <summary>
	''' True only when at least one DET_FILE entry was pushed; failed directories alone return
	''' False.
	''' </summary>
	Public ReadOnly Property ShowRequired() As Boolean
		Get
			Dim i As Integer

			For i = 1 To m_colFailed.Count()
				Dim de As Globals.DirEntry = m_colFailed(i)
				If de.dType = Globals.DirEntryType.DET_FILE Then
					Return True
				End If
			Next

			Return False
		End Get
	End Property

	''' <summary>
	''' Stays Nothing if the form closes without a retry button being used.
	''' </summary>
	Private m_retriesCollection As Collection = Nothing
	Public ReadOnly Property RetriesCollection() As Collection
		Get
			Return m_retriesCollection
		End Get
	End Property

	Private Sub butRetryAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butRetryAll.Click
		' The same collection object is handed out, not a copy.
		m_retriesCollection = m_colFailed
		Me.Close()
	End Sub

	Private Sub butRetrySelected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butRetrySelected.Click
		m_retriesCollection = New Collection()
		Dim i As Integer
		For i = 1 To m_colFailed.Count()
			Dim de As Globals.DirEntry = m_colFailed(i)
			' Directories have no list row to select, so they are always included.
			If de.dType = Globals.DirEntryType.DET_DIRECTORY Then
				m_retriesCollection.Add(de)
			End If
		Next

		For i = 0 To lvwLog.Items.Count() - 1
			If lvwLog.Items(i).Selected Then
				Dim de As Globals.DirEntry = lvwLog.Items(i).Tag
				m_retriesCollection.Add(de)
			End If
		Next
		Me.Close()
	End Sub

	Private Sub butClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butClose.Click
		m_retriesCollection = Nothing
		Me.Close()
	End Sub

	Private Sub lvwLog_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lvwLog.SelectedIndexChanged
		' Retrying selected items is enabled only while at least one row is selected.
		butRetrySelected.Enabled = (lvwLog.SelectedIndices.Count() >= 1)
	End Sub

	Private Sub HelpDlg()
		m_frmmain.OpenHelp(8)
	End Sub

	Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
		Call HelpDlg()
	End Sub

	Private Sub FormTransferLog_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
		Call HelpDlg()
	End Sub
End Class
