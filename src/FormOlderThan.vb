Partial Public Class FormOlderThan

    Private m_frmmain As FormMain
    Public blnOkPressed As Boolean = False

    ''' <summary>
    ''' Private so every instance gets the FormMain that HelpDlg calls into.
    ''' </summary>
    Private Sub New()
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

    Private Sub FormOlderThan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        dtDate.Value = Now
        dtTime.Value = Now
    End Sub

    Private Sub butOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butOK.Click
        ' A closed modal dialog stays alive, so the caller can still read the pickers
        ' and this flag.
        blnOkPressed = True
        Me.Close()
    End Sub

    Private Sub butCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butCancel.Click
        blnOkPressed = False
        Me.Close()
    End Sub

    Private Sub HelpDlg()
        m_frmmain.OpenHelp(5)
    End Sub

    Private Sub ButHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormOlderThan_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub

    ''' <summary>
    ''' Returning True marks Enter and Escape as handled, so the base dialog key processing never
    ''' sees them, except Enter on a focused button, which clicks that button.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            Case Keys.Escape
                butCancel_Click(Nothing, Nothing)
                Return True
            Case Keys.Enter
                If TypeOf ActiveControl Is Button Then Return MyBase.ProcessDialogKey(keyData)
                butOK_Click(Nothing, Nothing)
                Return True
            Case Else
                Return MyBase.ProcessDialogKey(keyData)
        End Select
    End Function

End Class
