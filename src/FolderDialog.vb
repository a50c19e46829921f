Option Strict On
Option Explicit On

Imports System.Windows.Forms.Design

''' <summary>
''' Initiate a Document Directory dialog box.
''' </summary>
Public Class FolderDialog
  Inherits FolderNameEditor

  ''' <summary>
  ''' The FolderBrowser class is a protected member of FolderNameEditor, so inheriting from it is
  ''' what gives this class access to it.
  ''' </summary>
  Private fDialog As New System.Windows.Forms.Design.FolderNameEditor.FolderBrowser()

  Public Function DisplayDefaultDialog() As Object

    Return DisplayDialog("select the dir")

  End Function


  Public Function DisplayDialog(ByVal strDescription As String) As System.Windows.Forms.DialogResult

    fDialog.Description = strDescription

    Return fDialog.ShowDialog

  End Function

  '''' <summary> Returns the string value of a folder. </summary>
  Public ReadOnly Property Path() As Object

    Get

      ' Read this after the dialog closes.
      Return Me.fDialog.DirectoryPath

    End Get

  End Property

End Class
