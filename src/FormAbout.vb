' Shows licence and version details, and switches between a registered view and a demo view with
' register and buy buttons. Callers pass the main form to the constructor and set m_licence,
' m_Version and m_ServicePack before the form is activated. The first activation with a licence
' fills the labels through FillAbout. Registering opens FormRegister prefilled from the shown
' labels, and the form is refilled when that dialog returns OK. Every link goes through OpenLink,
' and Escape or Enter closes the form.
Partial Public Class FormAbout

    Private ResMan As System.Resources.ResourceManager = New System.Resources.ResourceManager("FTPSiteManager.strings", Me.GetType().Assembly)

    Public m_licence As LMFTPUtilWRP.CLMLicence
    Public m_Version As String
    Public m_ServicePack As String
    ''' <summary>
    ''' Set once FillAbout has run from OnActivated, so later activations don't refill the labels.
    ''' </summary>
    Private m_initialise As Boolean = False
    ''' <summary>
    ''' Main form handed on to FormRegister when registering.
    ''' </summary>
    Private m_frmmain As FormMain


    ''' <summary>
    ''' The parameterless constructor is private, so outside code must supply the main form.
    ''' </summary>
    Private Sub New()

        MyBase.New()
        '
        'Required by the Windows Form Designer
        '
        InitializeComponent()

    End Sub


    Public Sub New(ByVal frmmain As FormMain)
        MyBase.New()
        '
        'Required by the Windows Form Designer
        '
        InitializeComponent()
        m_frmmain = frmmain
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        OpenLink(LinkLabel1.Text)
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        OpenLink(LinkLabel2.Text)
    End Sub
    Private Sub LinkLabel3_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' The label shows a bare address, so the mailto scheme is added in front for the shell to
        ' open a mail client.
        OpenLink("mailto:" + LinkLabel3.Text)
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        OpenLink("mailto:" + LinkLabel4.Text)
    End Sub

    Private Sub LinkLabel5_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel5.LinkClicked
        OpenLink("mailto:" + LinkLabel5.Text)
    End Sub

    Private Sub ButRegister_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButRegister.Click
        Dim dlg As New FormRegister(m_frmmain)
        dlg.licence = m_licence
        dlg.TextName.Text = LabelLicenseName.Text
        dlg.TextCIE.Text = LabelLicenseCIE.Text
        ' The serial is split by position, skipping characters 5 and 10: "1234-5678-90" gives
        ' 1234, 5678 and 90.
        dlg.TextSERIALNO1.Text = Mid$(LabelSerialNumber.Text, 1, 4)
        dlg.TextSERIALNO2.Text = Mid$(LabelSerialNumber.Text, 6, 4)
        dlg.TextSERIALNO3.Text = Mid$(LabelSerialNumber.Text, 11, 2)
        ' Needs m_licence to be set, because the batch range is read from it.
        dlg.BatchMin = m_licence.GetBatchMin
        dlg.BatchMax = m_licence.GetBatchMax
        ' Only an OK result re-reads the licence into the labels; cancelling leaves the form as it
        ' was.
        If dlg.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
            FillAbout()
        End If
        dlg = Nothing

    End Sub

    Private Sub ButOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButOk.Click
        Me.Close()
    End Sub

    Private Sub ButBuyNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButBuyNow.Click
        Dim found
        Dim text As String = ResMan.GetString("RES_BUYNOW")
        ' InStr returns a 1-based position or 0, so any match adds the licence batch number as a
        ' query parameter.
        found = InStr(1, text, "vendor.example")
        If found > 0 Then
            text &= "?batch=" & CStr(m_licence.GetBatchNumber)
        End If
        OpenLink(text)
    End Sub

    Private Shared Sub OpenLink(ByVal link As String)
        ' A directory separator other than backslash is taken to mean a non-Windows system.
        If System.IO.Path.DirectorySeparatorChar <> "\"c Then
            ' Mono can't shell-execute a link: the desktop's opener does it.
            System.Diagnostics.Process.Start("xdg-open", Chr(34) & link & Chr(34))
        Else
            System.Diagnostics.Process.Start(link)
        End If
    End Sub

    Private Sub FillAbout()
        LabelLicenseName.Text = m_licence.GetLicenceeName
        LabelLicenseCIE.Text = m_licence.GetLicenceeCompany
        LabelSerialNumber.Text = m_licence.GetSerialNumber

        LabelVersion.Text = m_Version
        LabelSP.Text = m_ServicePack

        ' The label's designer text holds an XX placeholder, which is replaced with the day count.
        Dim text As String = LabelTimeLeft.Text.Replace("XX", CStr(m_licence.GetDaysLeft))
        LabelTimeLeft.Text = text
        text = LabelTimeBomb.Text.Replace("XX", CStr(m_licence.GetTimeBoumb))
        LabelTimeBomb.Text = text

        ' A result of 1 shows the demo panel with the register and buy buttons; any other value
        ' shows the registered details.
        If m_licence.IsLimited() = 1 Then
            LabelLicensedTo.Hide()
            PanelRegisted.Hide()
            ButRegister.Show()
            ButBuyNow.Show()
            PanelDemo.Show()
        Else
            LabelLicensedTo.Show()
            PanelRegisted.Show()
            ButRegister.Hide()
            ButBuyNow.Hide()
            PanelDemo.Hide()
        End If

    End Sub
    Protected Overrides Sub OnActivated(ByVal e As System.EventArgs)
        ' Without a licence the flag stays unset, so a later activation after m_licence is
        ' assigned still fills the form.
        If m_licence Is Nothing Then
            Return
        End If
        If m_initialise Then
            Return
        End If
        m_initialise = True

        FillAbout()
    End Sub

    Protected Overrides Function ProcessDialogKey(ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' Both keys act like the OK button, and returning True stops the base class from handling
        ' them.
        If keyData = Keys.Escape Or keyData = Keys.Enter Then
            ButOk_Click(Nothing, Nothing)
            Return True
        End If

        Return MyBase.ProcessDialogKey(keyData)
    End Function

End Class
