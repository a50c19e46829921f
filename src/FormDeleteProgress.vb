' Progress window for a delete operation that is never closed, only hidden. Setting DeleteComplete
' to True hides it. The abort button and the close box both ask the main form to abort the FTP
' operation, and the window is hidden only if that call returns True.
Option Explicit On 
Option Strict On

Imports System.ComponentModel
Public Class FormDeleteProgress

    Private m_frmMain As FormMain

    Public Sub New(ByRef frmMain As FormMain)
        MyBase.New()

        m_frmMain = frmMain

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Public Property DeleteComplete() As Boolean
        Get
            Return Not Visible
        End Get
        Set(ByVal Value As Boolean)
            If Value = True Then
                Me.Hide()
            End If
        End Set
    End Property

    Private Sub butAbort_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles butAbort.Click
        If m_frmMain.AbortFtpOperation(True) Then
            Me.Hide()
        End If
    End Sub

    Private Sub FormDeleteProgress_Closing(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        butAbort_Click(Nothing, Nothing)
        ' The close is always cancelled, so if the abort fails the window stays visible.
        e.Cancel = True
    End Sub
End Class
