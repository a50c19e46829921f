' Shows progress for a running transfer and calls back into the main form to abort it. Setting
' TransferComplete switches between two layouts. The finished layout shows the completion text in
' bold green, zeroes the speed and time labels, fills both bars, swaps Abort for Close, and hides
' the window if "close when done" is checked. That checkbox is stored in the per-user VB settings
' store and restored in the constructor. The filename label is hidden and redrawn onto the group
' box with path ellipsis.
Imports System.ComponentModel

Public Class FormProgress

	Dim m_frmMain As FormMain
	Public Sub New(ByRef frmMain As FormMain)
		MyBase.New()

		'This call is required by the Windows Form Designer.
		m_frmMain = frmMain
		InitializeComponent()

        ' The stored "0" or "1" string converts implicitly to Integer and then to Boolean, so any
        ' nonzero value checks the box; doing so fires CheckedChanged, which saves the value
        ' again.
        Dim iCloseWhenDone As Integer = GetSetting("DALSATIX FTP Site Manager", "Config", "CloseWhenDone", "0")
        chkCloseWhenDone.Checked = iCloseWhenDone

		'Add any initialization after the InitializeComponent() call
	End Sub

    Private m_complete As Boolean = False

    Public Property TransferComplete() As Boolean
        Get
            Return m_complete
        End Get
        Set(ByVal Value As Boolean)
            m_complete = Value
            If Value = True Then
                lblFilename.ForeColor = Color.FromArgb(0, 100, 0)
                lblFilename.Font = New Font(System.Windows.Forms.Control.DefaultFont, FontStyle.Bold)
                lblFilename.Text = ResMan.GetString("TransferComplete")
                butAbort.Visible = False
                ButClose.Visible = True

                'Force values to work
                Me.lblCurrentSpeed.Text = "0 " & ResMan.GetString("KBS")
                Me.lblAllTime.Text = "0 " & ResMan.GetString("Hours") & "  " & "0 " & ResMan.GetString("Minutes") & "  0 " & ResMan.GetString("Seconds")
                Me.lblCurrentTime.Text = "0 " & ResMan.GetString("Hours") & "  " & "0 " & ResMan.GetString("Minutes") & "  0 " & ResMan.GetString("Seconds")

                ' Forces both bars full in case the last progress update stopped short of Maximum.
                pbAll.Value = pbAll.Maximum
                pbCurrent.Value = pbCurrent.Maximum

                'Should we close this window?
                If chkCloseWhenDone.Checked = True Then
                    Me.Hide()
                End If
            Else
                lblFilename.ForeColor = Color.FromArgb(0, 0, 0)
                lblFilename.Font = System.Windows.Forms.Control.DefaultFont
                butAbort.Visible = True
                ButClose.Visible = False
            End If
        End Set
    End Property

    Private Sub butAbort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAbort.Click
        ' While a transfer runs, Abort goes to the main form; after completion the same handler
        ' only hides the window.
        If m_complete = True Then
            Me.Hide()
        Else
            m_frmMain.AbortFtpOperation(True)
        End If
    End Sub

    Private Sub ButClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButClose.Click
        Me.Hide()
    End Sub

    Private Sub chkCloseWhenDone_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkCloseWhenDone.CheckedChanged
        If chkCloseWhenDone.Checked = True Then
            SaveSetting("DALSATIX FTP Site Manager", "Config", "CloseWhenDone", 1)
        Else
            SaveSetting("DALSATIX FTP Site Manager", "Config", "CloseWhenDone", 0)
        End If
    End Sub

    Private Sub lblFilename_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFilename.TextChanged
        ' The label itself is invisible, so refreshing the group box is what reruns the custom
        ' drawing below.
        GroupBox1.Refresh()
    End Sub

    Private Sub GroupBox1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles GroupBox1.Paint
        ' The text is drawn into the label's own rectangle, letting EllipsisPath shorten long
        ' paths in the middle while keeping the file name.
        lblFilename.Visible = False

        Dim sf As New StringFormat(StringFormatFlags.NoWrap)
        Dim brush As New SolidBrush(lblFilename.ForeColor)
        sf.Trimming = StringTrimming.EllipsisPath
        e.Graphics.DrawString(lblFilename.Text, lblFilename.Font, _
            brush, _
            New RectangleF(lblFilename.Left, lblFilename.Top, _
            lblFilename.Width, lblFilename.Height), sf)
        brush.Dispose()
        sf.Dispose()
    End Sub


    Private Sub FormProgress_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' Closing is always cancelled: a running transfer is aborted instead, and a finished one
        ' is just hidden.
        butAbort_Click(Nothing, Nothing)
        e.Cancel = True
    End Sub
End Class
