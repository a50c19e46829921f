''' <summary>
''' Collects a user name, company, a three-part serial number and a three-part key, and checks them
''' with the CLMKey object. Once they pass, it hands them to the licence object's Register, closes
''' with an OK result and opens a registration web page. Callers must set licence, BatchMin and
''' BatchMax before the user confirms, because ButOK_Click reads them. Typing a full box moves focus
''' on through NextTab, and ProcessDialogKey routes Enter to the OK handler and Escape to a cancel.
''' </summary>
Public Class FormRegister
    Inherits System.Windows.Forms.Form

    Dim lmkey As LMFTPUtilWRP.CLMKey = New LMFTPUtilWRP.CLMKeyClass
    Dim ResMan As New Resources.ResourceManager("FTPSiteManager.strings", Me.GetType().Assembly)
    Public BatchMin, BatchMax As Long
    Public licence As LMFTPUtilWRP.CLMLicence
    Private m_frmmain As FormMain

    ''' <summary>
    ''' Private, so other code must use the overload that sets m_frmmain; without it HelpDlg would
    ''' call OpenHelp on Nothing.
    ''' </summary>
    Private Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    ' The constructor - call the Windows Forms form initialization
    Public Sub New(ByVal frmmain As FormMain)
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()

        '-- Initialization
        m_frmmain = frmmain
    End Sub

    Private Sub ButOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButOK.Click
        Dim AKEY, SERIALNO, ERTTitle, ErrMsg As String

        ERTTitle = ResMan.GetString("RES_ERT_REGISTER")
        'Check if we have a user name 
        If TextName.Text = "" Then
            ErrMsg = ResMan.GetString("RES_ERM_REGNONAME")
            MsgBox(ErrMsg, MsgBoxStyle.Exclamation, ERTTitle)
            Exit Sub
        End If
        ' The parts are joined with hyphens, so 'AB', 'CD', 'EF' gives 'AB-CD-EF'; empty boxes
        ' still give '--'.
        SERIALNO = TextSERIALNO1.Text & "-" & TextSERIALNO2.Text & "-" & TextSERIALNO3.Text
        AKEY = TextAKEY1.Text & "-" & TextAKEY2.Text & "-" & TextAKEY3.Text

        'Check the serial number key
        If lmkey.ValidateKey(SERIALNO) = False Or lmkey.ValidateKeyMinMax(SERIALNO, BatchMin, BatchMax) = False Then
            ErrMsg = ResMan.GetString("RES_ERM_REGINVALIDSERIAL")
            MsgBox(ErrMsg, MsgBoxStyle.Exclamation, ERTTitle)
            Exit Sub
        End If

        'Check the licence key
        If lmkey.ValidateKey(AKEY) = False Then
            ErrMsg = ResMan.GetString("RES_ERM_REGINVALIDKEY")
            MsgBox(ErrMsg, MsgBoxStyle.Exclamation, ERTTitle)
            Exit Sub
        End If

        ' Are the serial and the key valid ?
        If lmkey.ValidateSerialAndAKey(SERIALNO, AKEY) = False Then
            ErrMsg = ResMan.GetString("RES_ERM_REGBADKEY")
            MsgBox(ErrMsg, MsgBoxStyle.Exclamation, ERTTitle)
            Exit Sub
        End If

        ' ok - now we know that the Serial number and key are valid proceed to register
        If licence.Register(TextName.Text, TextCIE.Text, SERIALNO, AKEY) = False Then
            ErrMsg = ResMan.GetString("RES_ERM_REGENCRYPTERROR")
            MsgBox(ErrMsg, MsgBoxStyle.Exclamation, ERTTitle)
        End If

        ' Setting DialogResult before Close makes the caller's ShowDialog return OK.
        Me.DialogResult = DialogResult.OK
        Me.Close()

        ' Launch the registration web page
        Dim site As Object = ResMan.GetString("RES_URLREGISTER")
        Dim proc As New Process
        proc.Start(site)

    End Sub

    ''' <summary>
    ''' The parameters are typed Object, so Text, MaxLength, Focus and SelectAll bind late at run
    ''' time. Focus moves only once the source holds MaxLength characters, and SelectAll makes
    ''' typing replace the target's text.
    ''' </summary>
    Private Sub NextTab(ByRef objfrom As Object, ByRef objto As Object)

        If objfrom.Text.Length >= objfrom.MaxLength Then
            objto.Focus()
            objto.SelectAll()
        End If

    End Sub
    ''' <summary>
    ''' The chain runs from serial 2 to serial 3, key 1, key 2 and key 3; the first serial box does
    ''' not advance by itself.
    ''' </summary>
    Private Sub TextSERIALNO2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextSERIALNO2.TextChanged
        NextTab(TextSERIALNO2, TextSERIALNO3)
    End Sub

    Private Sub TextSERIALNO3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextSERIALNO3.TextChanged
        NextTab(TextSERIALNO3, TextAKEY1)
    End Sub

    Private Sub TextAKEY1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextAKEY1.TextChanged
        NextTab(TextAKEY1, TextAKEY2)
    End Sub

    Private Sub TextAKEY2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextAKEY2.TextChanged
        NextTab(TextAKEY2, TextAKEY3)
    End Sub

    ' open the help file at the relevant topic
    Private Sub HelpDlg()
        m_frmmain.OpenHelp(7)
    End Sub
    Private Sub ButHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButHelp.Click
        HelpDlg()
    End Sub

    Private Sub FormRegister_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles MyBase.HelpRequested
        HelpDlg()
    End Sub

    ''' <summary>
    ''' Returning True marks Escape or Enter as handled, so the base class does not act on them as
    ''' well; other keys fall through.
    ''' </summary>
    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean

        If keyData = Keys.Escape Then
            DialogResult = DialogResult.Cancel
            Me.Close()
            Return True
        ElseIf keyData = Keys.Enter Then
            ButOK_Click(Nothing, Nothing)
            Return True
        Else
            Return MyBase.ProcessDialogKey(keyData)
        End If


    End Function

  
End Class
