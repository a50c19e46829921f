' Stand-in for the maker's LMSystemCombo control library (LMButtonXP, LMSystemCombo), written from the calls in FTPSiteManager.
Imports System.Drawing
Imports System.IO
Imports System.Windows.Forms

Namespace LMSystemCombo

    ' A picture button showing the ImageList image at ImageIndex.
    Public Class LMButtonXP
        Inherits PictureBox

        Private m_list As ImageList
        Private m_index As Integer = -1
        Private m_large As Boolean

        Public Property ImageList() As ImageList
            Get
                Return m_list
            End Get
            Set(ByVal value As ImageList)
                m_list = value
                ShowImage()
            End Set
        End Property

        Public Property ImageIndex() As Integer
            Get
                Return m_index
            End Get
            Set(ByVal value As Integer)
                m_index = value
                ShowImage()
            End Set
        End Property

        Public Property islarge() As Boolean
            Get
                Return m_large
            End Get
            Set(ByVal value As Boolean)
                m_large = value
            End Set
        End Property

        Private Sub ShowImage()
            If Not m_list Is Nothing AndAlso m_index >= 0 AndAlso m_index < m_list.Images.Count Then Image = m_list.Images(m_index)
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            ShowImage()
        End Sub

        ' Without an image the button shows its text.
        Protected Overrides Sub OnPaint(ByVal pe As PaintEventArgs)
            MyBase.OnPaint(pe)
            If Not Image Is Nothing Then Return
            ControlPaint.DrawBorder3D(pe.Graphics, ClientRectangle, Border3DStyle.RaisedInner)
            TextRenderer.DrawText(pe.Graphics, Text, Font, ClientRectangle, If(Enabled, ForeColor, SystemColors.GrayText), TextFormatFlags.HorizontalCenter Or TextFormatFlags.VerticalCenter)
        End Sub
    End Class

    ' Chooses the local location: "<DESKTOP>", "<MY.COMPUTER>" or a folder path ending with the separator.
    Public Class LMSystemCombo
        Inherits UserControl

        Public Event SelectionChanging(ByVal newSelection As String, ByRef cancel As Boolean)
        Public Event SelectionChanged()

        Private WithEvents m_combo As New ComboBox
        Private m_dirs As New ArrayList
        Private m_dir As String = "<DESKTOP>"
        Private m_started As Boolean
        Private m_filling As Boolean

        Public Sub New()
            m_combo.DropDownStyle = ComboBoxStyle.DropDownList
            m_combo.Dock = DockStyle.Fill
            Controls.Add(m_combo)
        End Sub

        ' Throws when the folder cannot be opened. Raises SelectionChanged once started.
        Public Property CurrentDir() As String
            Get
                Return m_dir
            End Get
            Set(ByVal value As String)
                If Not value.StartsWith("<") Then
                    If Not value.EndsWith(Path.DirectorySeparatorChar) Then value &= Path.DirectorySeparatorChar
                    Directory.GetFileSystemEntries(value)
                End If
                m_dir = value
                If m_started Then
                    Fill()
                    RaiseEvent SelectionChanged()
                End If
            End Set
        End Property

        Public Sub ChangeToParentDir()
            If m_dir = "<MY.COMPUTER>" Then
                CurrentDir = "<DESKTOP>"
            ElseIf m_dir.StartsWith("<") Then
                ' The desktop has no parent.
            ElseIf m_dir = Path.GetPathRoot(m_dir) Then
                CurrentDir = "<MY.COMPUTER>"
            Else
                CurrentDir = Path.GetDirectoryName(m_dir.TrimEnd(Path.DirectorySeparatorChar))
            End If
        End Sub

        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            If m_started Then Return
            m_started = True
            Fill()
            RaiseEvent SelectionChanged()
        End Sub

        ' Lists the desktop, My Computer, the drives and the folders leading to the current one.
        Private Sub Fill()
            Dim root As String = ""
            Dim d As String
            Dim level As Integer
            m_filling = True
            m_combo.Items.Clear()
            m_dirs.Clear()
            Add("Desktop", "<DESKTOP>", 0)
            Add("My Computer", "<MY.COMPUTER>", 1)
            If Not m_dir.StartsWith("<") Then root = Path.GetPathRoot(m_dir)
            For Each drive As String In Directory.GetLogicalDrives()
                Add(drive, drive, 2)
                If String.Compare(drive, root, True) = 0 Then
                    d = drive
                    level = 3
                    For Each part As String In m_dir.Substring(root.Length).Split(New Char() {Path.DirectorySeparatorChar}, StringSplitOptions.RemoveEmptyEntries)
                        d &= part & Path.DirectorySeparatorChar
                        Add(part, d, level)
                        level += 1
                    Next
                End If
            Next
            If m_dirs.IndexOf(m_dir) < 0 Then Add(m_dir, m_dir, 2)
            m_combo.SelectedIndex = m_dirs.IndexOf(m_dir)
            m_filling = False
        End Sub

        Private Sub Add(ByVal text As String, ByVal dir As String, ByVal level As Integer)
            m_combo.Items.Add(New String(" "c, level * 3) & text)
            m_dirs.Add(dir)
        End Sub

        ' A refused or failing choice puts the current location back.
        Private Sub m_combo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles m_combo.SelectedIndexChanged
            Dim cancel As Boolean
            If m_filling Or m_combo.SelectedIndex < 0 Then Return
            Dim newDir As String = CStr(m_dirs(m_combo.SelectedIndex))
            If newDir = m_dir Then Return
            RaiseEvent SelectionChanging(newDir, cancel)
            If Not cancel Then
                Try
                    CurrentDir = newDir
                    Return
                Catch
                End Try
            End If
            Fill()
        End Sub
    End Class

End Namespace
