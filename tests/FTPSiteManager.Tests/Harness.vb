Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

' Runs every window of the tests on one UI thread, as the program does, and answers the modal
' dialogs that the code under test opens.
Public NotInheritable Class Ui
    Private Shared s_control As Control
    Private Shared s_handler As Func(Of Form, Boolean)
    Private Shared ReadOnly s_answered As New HashSet(Of Form)
    ' The text of each message box and the type name of each other modal dialog, in order.
    Public Shared ReadOnly Seen As New List(Of String)

    Shared Sub New()
        Dim ready As New ManualResetEvent(False)
        Dim control As Control = Nothing
        Dim thread As New Thread(Sub()
                                     control = New Control()
                                     control.CreateControl()
                                     Dim timer As New Windows.Forms.Timer With {.Interval = 150}
                                     AddHandler timer.Tick, AddressOf AnswerModal
                                     timer.Start()
                                     ready.Set()
                                     Application.Run()
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.IsBackground = True
        thread.Start()
        ready.WaitOne()
        s_control = control
    End Sub

    ' Runs work on the UI thread. handler acts on each modal dialog first; a dialog it leaves
    ' (returns False) is answered Yes or OK (message boxes) or closed.
    Public Shared Sub Run(ByVal work As Action, Optional ByVal handler As Func(Of Form, Boolean) = Nothing)
        s_handler = handler
        Try
            s_control.Invoke(work)
        Finally
            s_handler = Nothing
        End Try
    End Sub

    Public Shared Function Run(Of T)(ByVal work As Func(Of T), Optional ByVal handler As Func(Of Form, Boolean) = Nothing) As T
        Dim result As T
        Run(Sub() result = work(), handler)
        Return result
    End Function

    Private Shared Sub AnswerModal(ByVal sender As Object, ByVal e As EventArgs)
        For Each form As Form In Application.OpenForms
            If form.Modal AndAlso form.Visible AndAlso s_answered.Add(form) Then
                Dim text As String = MessageText(form)
                Seen.Add(If(text, form.GetType().Name))
                s_control.BeginInvoke(Sub() Answer(form, text))
                Return
            End If
        Next
        s_answered.RemoveWhere(Function(f) f.IsDisposed OrElse Not f.Visible)
    End Sub

    Private Shared Sub Answer(ByVal form As Form, ByVal text As String)
        If s_handler IsNot Nothing AndAlso s_handler(form) Then Return
        If text Is Nothing Then
            form.Close()
        ElseIf Field(form, "msgbox_buttons").ToString().Contains("Yes") Then
            form.DialogResult = DialogResult.Yes
        Else
            form.DialogResult = DialogResult.OK
        End If
    End Sub

    ' The text of a message box, or Nothing for another form.
    Public Shared Function MessageText(ByVal form As Form) As String
        If form.GetType().Name <> "MessageBoxForm" Then Return Nothing
        Return CStr(Field(form, "msgbox_text"))
    End Function

    Public Shared Function Field(ByVal target As Object, ByVal name As String) As Object
        Dim type As Type = target.GetType()
        Do
            Dim info As FieldInfo = type.GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
            If info IsNot Nothing Then Return info.GetValue(target)
            type = type.BaseType
        Loop
    End Function

    ' Calls a private member of the program, as its own event handlers do.
    Public Shared Function Invoke(ByVal target As Object, ByVal name As String, ParamArray args() As Object) As Object
        Try
            Return target.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).Invoke(target, args)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Function

    ' Clicks the button of a dialog whose text contains caption.
    Public Shared Function Click(ByVal form As Form, ByVal caption As String) As Boolean
        For Each button As Button In Controls(form).OfType(Of Button)()
            If button.Text.Replace("&", "").Contains(caption) Then
                button.PerformClick()
                Return True
            End If
        Next
        Return False
    End Function

    ' Waits until done holds, for 30 seconds at the most.
    Public Shared Sub WaitFor(ByVal done As Func(Of Boolean))
        Dim deadline As Date = Now.AddSeconds(30)
        Do Until done()
            Assert.True(Now < deadline)
            Thread.Sleep(100)
        Loop
    End Sub

    Public Shared Function Controls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(Controls(c)))
    End Function
End Class

' A pyftpdlib server on a free loopback port, serving a new folder to user "tester".
Public NotInheritable Class FtpServer
    Implements IDisposable

    Public Const User As String = "tester"
    Public Const Password As String = "secret"
    Public ReadOnly Root As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Public ReadOnly Port As Integer
    Private ReadOnly m_process As Process

    Public Sub New()
        Directory.CreateDirectory(Root)
        ' The program keeps a port in a Short: a free one below 32768.
        Port = 20000 + New Random().Next(12000)
        Do
            Try
                Dim listener As New TcpListener(IPAddress.Loopback, Port)
                listener.Start()
                listener.Stop()
                Exit Do
            Catch ex As SocketException
                Port += 1
            End Try
        Loop
        m_process = Process.Start(New ProcessStartInfo("/usr/bin/python3", String.Format("-m pyftpdlib -i 127.0.0.1 -p {0} -w -d ""{1}"" -u {2} -P {3}", Port, Root, User, Password)) With {.UseShellExecute = False, .RedirectStandardError = True})
        m_process.BeginErrorReadLine()
        Dim deadline As Date = Now.AddSeconds(15)
        Do
            Try
                Using client As New TcpClient("127.0.0.1", Port)
                End Using
                Exit Do
            Catch When Now < deadline
                Thread.Sleep(100)
            End Try
        Loop
    End Sub

    ' A saved-connection entry for this server.
    Public Function Connection(ByVal name As String, Optional ByVal remoteDir As String = "") As FtpConnection
        Dim con As New FtpConnection()
        con.entryName = name
        con.hostName = "127.0.0.1"
        con.port = CShort(Port)
        con.username = User
        con.password = Password
        con.remoteDir = remoteDir
        con.useFirewall = 0
        Return con
    End Function

    Public Function Write(ByVal name As String, ByVal text As String) As String
        Dim full As String = Path.Combine(Root, name)
        Directory.CreateDirectory(Path.GetDirectoryName(full))
        File.WriteAllText(full, text)
        Return full
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not m_process.HasExited Then m_process.Kill()
        Directory.Delete(Root, True)
    End Sub
End Class

' Starts the program's main window as the program does, behind its licence check, with the given
' connections saved beforehand; disposes it without ending the process.
Public NotInheritable Class MainWindow
    Implements IDisposable

    Public ReadOnly Form As FormMain
    ' Answers the dialogs of the next start.
    Public Shared Handler As Func(Of Form, Boolean)
    Public ReadOnly LocalRoot As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName()) & Path.DirectorySeparatorChar

    Public Sub New(ParamArray connections() As FtpConnection)
        Directory.CreateDirectory(LocalRoot)
        SaveSettings(connections)
        Ui.Seen.Clear()
        Form = Ui.Run(Function() New FormMain())
        Ui.Run(Sub() Form.Show(), Handler)
        Handler = Nothing
        Ui.Run(Sub() Form.LmSystemCombo1.CurrentDir = LocalRoot)
    End Sub

    ' Clears the program's settings, keeping the licence's, and saves connections.
    Public Shared Sub SaveSettings(ByVal connections() As FtpConnection)
        Ui.Run(Sub()
                   For Each section As String In {"Connections", "Disposition", "Config", "Firewall", "SiteUpload"}
                       Try
                           DeleteSetting("DALSATIX FTP Site Manager", section)
                       Catch
                       End Try
                   Next
                   g_connections = New Collection
                   For Each con As FtpConnection In connections
                       g_connections.Add(con, con.entryName)
                   Next
                   If connections.Length > 0 Then SaveConnections()
                   g_connections = New Collection
                   g_ftpOperationInProgress = 0
               End Sub)
    End Sub

    Public Function Run(ByVal name As String, ParamArray args() As Object) As Object
        Return Answering(Nothing, name, args)
    End Function

    ' Calls a FormMain member; handler answers the modal dialogs it opens.
    Public Function Answering(ByVal handler As Func(Of Form, Boolean), ByVal name As String, ParamArray args() As Object) As Object
        Return Ui.Run(Function() Ui.Invoke(Form, name, args), handler)
    End Function

    ' Connects to the saved connection at row as a double-click on it does.
    Public Sub Connect(Optional ByVal row As Integer = 0)
        Ui.Run(Sub()
                   Form.lvwRemote.Items(row).Selected = True
                   Form.lvwRemote.Items(row).Focused = True
                   Ui.Invoke(Form, "lvwRemote_DoubleClick", Form.lvwRemote, EventArgs.Empty)
               End Sub)
    End Sub

    ' Selects the rows of a list whose text is one of names, as a click does.
    Public Sub SelectRows(ByVal list As ListView, ParamArray names() As String)
        Ui.Run(Sub()
                   For Each item As ListViewItem In list.Items
                       item.Selected = names.Contains(item.Text)
                       If item.Selected Then item.Focused = True
                   Next
               End Sub)
    End Sub

    Public Function Rows(ByVal list As ListView) As String()
        Return Ui.Run(Function() list.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text).OrderBy(Function(s) s).ToArray())
    End Function

    ' The texts of the cells of the row named name.
    Public Function Cells(ByVal list As ListView, ByVal name As String) As String()
        Return Ui.Run(Function() list.Items.Cast(Of ListViewItem)().First(Function(i) i.Text = name).SubItems.Cast(Of ListViewItem.ListViewSubItem)().Select(Function(s) s.Text).ToArray())
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub()
                   Try
                       Form.AxXceedFtp1.Disconnect()
                   Catch
                   End Try
                   Form.Hide()
                   Form.Dispose()
               End Sub)
        Directory.Delete(LocalRoot, True)
    End Sub
End Class
