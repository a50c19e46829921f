Option Strict Off
Option Explicit On
Imports System.Math
Imports System.Drawing.Color
Imports XceedFtpLib
Imports System.Drawing

Partial Public Class FormMain
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region
End Class
