' Dialog whose buttons each record one REPLACE_ACTIONS choice in action and close the form, so the
' caller reads action afterward; lblFilename's text is painted by hand with path-style ellipsis
' and repainted whenever it changes.
Partial Public Class FormReplace

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    ''' <summary>
    ''' If the form closes without a button, action keeps its earlier value, which for a new form is
    ''' OVERWRITE, the enum's zero member.
    ''' </summary>
    Public action As REPLACE_ACTIONS
    Public Enum REPLACE_ACTIONS
        OVERWRITE
        SKIP
        OVERWRITE_ALL
        SKIP_ALL
        CANCEL
    End Enum

    Private Sub butOverwrite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOverwrite.Click
        Me.action = REPLACE_ACTIONS.OVERWRITE
        ' A closed modal dialog stays alive, so the caller can still read
        ' action.
        Me.Close()
    End Sub

    Private Sub butSkip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butSkip.Click
        Me.action = REPLACE_ACTIONS.SKIP
        Me.Close()
    End Sub

    Private Sub butOverwriteAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOverwriteAll.Click
        Me.action = REPLACE_ACTIONS.OVERWRITE_ALL
        Me.Close()
    End Sub

    Private Sub butSkipAllDuplicates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.action = REPLACE_ACTIONS.SKIP_ALL
        Me.Close()
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        Me.action = REPLACE_ACTIONS.CANCEL
        Me.Close()
    End Sub

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        ' The label is hidden so only the trimmed text drawn below shows, not the label's own
        ' rendering.
        Me.lblFilename.Visible = False
        Dim sf As StringFormat = New StringFormat(StringFormatFlags.NoWrap)
        ' EllipsisPath drops characters from the middle and keeps the text's last segment visible.
        sf.Trimming = StringTrimming.EllipsisPath
        ' Drawing inside the label's bounds keeps the designer's placement and size for the text.
        e.Graphics.DrawString(Me.lblFilename.Text, Me.lblFilename.Font, Brushes.Black, New RectangleF(Me.lblFilename.Left, Me.lblFilename.Top, Me.lblFilename.Width, Me.lblFilename.Height), sf)
    End Sub

    Private Sub lblFilename_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblFilename.TextChanged
        ' The hidden label cannot show new text itself, so the form is repainted at once and
        ' OnPaint draws the new value.
        Me.Refresh()
    End Sub

End Class
