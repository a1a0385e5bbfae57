Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports Gold_DriveSpace

''' <summary>
''' Runs Form1 as the program starts it, on settings files the test writes into the program folder,
''' and waits for, clicks and answers what a user would.
''' </summary>
Public Class RunningProgram
    Implements IDisposable

    Public Shared ReadOnly ProgramFolder As String = Path.GetDirectoryName(GetType(Form1).Assembly.Location)

    Public ReadOnly Form As Form1

    ''' <summary>Writes the given settings files (Nothing leaves one out) and shows the form.</summary>
    Public Sub New(Optional setIni As String = Nothing, Optional fSizeIni As String = Nothing, Optional fiSizeIni As String = Nothing)
        ' Without a server of the test's own, the update and activation checks find none.
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", 1)
        WriteFile("set.ini", setIni)
        WriteFile("FSize.ini", fSizeIni)
        WriteFile("FiSize.ini", fiSizeIni)
        ' The pointer waits in the corner of the screen, where no window takes its movements.
        Cursor.Position = New Drawing.Point(Screen.PrimaryScreen.Bounds.Right - 1, Screen.PrimaryScreen.Bounds.Bottom - 1)
        Form = New Form1()
        Dim shown As Boolean = False
        AddHandler Form.Shown, Sub() shown = True
        Form.Show()
        Assert.True(Pump(Function() shown))
    End Sub

    Private Shared Sub WriteFile(name As String, text As String)
        File.Delete(Path.Combine(ProgramFolder, name))
        If text IsNot Nothing Then File.WriteAllText(Path.Combine(ProgramFolder, name), text)
    End Sub

    Public Shared Function Ini(name As String) As workIni.IniReader
        Return New workIni.IniReader(Path.Combine(ProgramFolder, name))
    End Function

    ''' <summary>Lets the program handle its events until the condition holds or the time is up.</summary>
    Public Shared Function Pump(condition As Func(Of Boolean), Optional milliseconds As Integer = 15000) As Boolean
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        Do Until condition() OrElse Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Return condition()
    End Function

    ''' <summary>A click on a control that has no PerformClick, as the mouse gives it.</summary>
    Public Shared Sub Click(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    Public Shared Sub Tick(timer As Timer)
        GetType(Timer).GetMethod("OnTick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(timer, {EventArgs.Empty})
    End Sub

    Public Shared Function HeaderButton(header As Control, text As String) As Button
        Return header.Controls.OfType(Of Button)().Single(Function(b) b.Text = text)
    End Function

    ''' <summary>
    ''' Runs the action, pressing OK or Open on each modal dialog it opens, and returns what the
    ''' dialogs said.
    ''' </summary>
    Public Shared Function AnswerDialogs(action As Action) As List(Of String)
        Dim said As New List(Of String)
        Using timer As New Timer With {.Interval = 200}
            AddHandler timer.Tick, Sub()
                                       For Each dialog As Form In Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList()
                                           said.Add(String.Join(vbLf, dialog.Controls.OfType(Of Label)().Select(Function(l) l.Text)))
                                           dialog.Controls.OfType(Of Button)().First(Function(b) b.Text = "OK" OrElse b.Text = "Open").PerformClick()
                                       Next
                                   End Sub
            timer.Start()
            action()
        End Using
        Return said
    End Function

    ''' <summary>Opens tab 6 and waits until its check of activation and version has shown its result.</summary>
    Public Sub CheckOnTab6()
        Form.XtraTabControl1.SelectedTabPageIndex = 6
        Assert.True(Pump(Function() Form.lblAktualizovat.Text <> "Probíhá hledání nové verze"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Pump(Function() Not Form.bgwAktualizace.IsBusy)
        Application.DoEvents()
        Form.Dispose()
    End Sub

End Class

''' <summary>
''' Stands for the maker's web server, reached as the HTTP proxy: it answers the version file with
''' the version given and anything else, the activation address too, with 404.
''' </summary>
Public Class WebServer
    Implements IDisposable

    Private ReadOnly listener As New TcpListener(IPAddress.Loopback, 0)

    Public Sub New(version As String)
        listener.Start()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", CType(listener.LocalEndpoint, IPEndPoint).Port)
        Dim serve As New Threading.Thread(
            Sub()
                Try
                    Do
                        Using client As TcpClient = listener.AcceptTcpClient(), stream As NetworkStream = client.GetStream()
                            Dim reader As New StreamReader(stream)
                            Dim request As String = reader.ReadLine()
                            Do While reader.ReadLine() <> ""
                            Loop
                            Dim found As Boolean = request.StartsWith("GET http://vyrobce.example/aktual/vergds.txt ")
                            Dim body() As Byte = Text.Encoding.ASCII.GetBytes(If(found, version & vbCrLf, "Not found"))
                            Dim head() As Byte = Text.Encoding.ASCII.GetBytes(If(found, "HTTP/1.1 200 OK", "HTTP/1.1 404 Not Found") & vbCrLf &
                                "Content-Length: " & body.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                            stream.Write(head, 0, head.Length)
                            stream.Write(body, 0, body.Length)
                        End Using
                    Loop
                Catch ex As Exception
                End Try
            End Sub) With {.IsBackground = True}
        serve.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        listener.Stop()
    End Sub

End Class
