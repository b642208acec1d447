<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's windows on a thread of their own, as the program does, and stands in for
''' the user at their modal boxes.
''' </summary>
Module Ui

    ''' <summary>The port of the update-server stand-in, which the program reaches as its proxy.</summary>
    Public ReadOnly ServerPort As Integer

    Sub New()
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        ServerPort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Environment.SetEnvironmentVariable("http_proxy", "http://127.0.0.1:" & ServerPort)
    End Sub

    ''' <summary>The requests the stand-in printed, as method and full URL, while it served the test.</summary>
    Public Requests As Concurrent.ConcurrentQueue(Of String)

    ''' <summary>The folder the program runs from, where it keeps set.ini.</summary>
    Public ReadOnly Property ProgramFolder As String
        Get
            Return Gold__DriveSpace_3.My.MyProject.Application.Info.DirectoryPath
        End Get
    End Property

    Public ReadOnly Property SetIni As String
        Get
            Return Path.Combine(ProgramFolder, "set.ini")
        End Get
    End Property

    Public Const MyGoldIni As String = "/myGold.ini"

    ''' <summary>
    ''' Writes a new set.ini with the six slots given, unless slots is Nothing, then runs the test
    ''' on a new thread, where the program's default forms start out new. What the test throws is
    ''' thrown here.
    ''' </summary>
    Sub RunProgram(ByVal slots As String, ByVal test As Action(Of ProgramSession))
        If slots IsNot Nothing Then File.WriteAllText(SetIni, "[Drive]" & vbLf & String.Join(vbLf, slots.Split(","c).Select(Function(slot, i) "drv" & (i + 1) & "=" & slot)) & vbLf)
        Dim failure As Exception = Nothing
        Dim thread As New Thread(Sub()
                                     Using session As New ProgramSession
                                         Try
                                             test(session)
                                         Catch ex As Exception
                                             failure = ex
                                         End Try
                                     End Using
                                 End Sub)
        thread.SetApartmentState(ApartmentState.STA)
        thread.Start()
        If Not thread.Join(TimeSpan.FromMinutes(2)) Then Throw New TimeoutException("The program's windows did not close.")
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>Runs the test while the update-server stand-in serves the folder.</summary>
    Sub Serving(ByVal folder As String, ByVal test As Action)
        Using server = Process.Start(New ProcessStartInfo("mono", "UpdateServer.exe " & ServerPort & " """ & folder & """") With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .WorkingDirectory = AppDomain.CurrentDomain.BaseDirectory})
            server.StandardOutput.ReadLine()
            Dim served As New Concurrent.ConcurrentQueue(Of String)
            Requests = served
            Dim reading As New Thread(Sub()
                                          Dim line = server.StandardOutput.ReadLine()
                                          Do While line IsNot Nothing
                                              served.Enqueue(line)
                                              line = server.StandardOutput.ReadLine()
                                          Loop
                                      End Sub) With {.IsBackground = True}
            reading.Start()
            Try
                test()
            Finally
                server.Kill()
                reading.Join()
            End Try
        End Using
    End Sub

    ''' <summary>A new folder for the stand-in to serve, holding one file.</summary>
    Function Site(ByVal file As String, ByVal content As String) As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.GetDirectoryName(Path.Combine(folder, file)))
        IO.File.WriteAllText(Path.Combine(folder, file), content)
        Return folder
    End Function

End Module

''' <summary>
''' Every 100 ms it answers the open message boxes, recording their texts, and presses the
''' activation dialog's skip button once it shows.
''' </summary>
Friend Class ProgramSession
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    ''' <summary>The reply to a message box, from its text.</summary>
    Public Answer As Func(Of String, DialogResult) = Function(text) DialogResult.OK
    ''' <summary>Runs once when the activation dialog first shows; it isn't skipped meanwhile.</summary>
    Public WhileActivating As Action(Of AktivacniDialog)
    Public Skips As Integer
    Private activating As Boolean
    Private failure As Exception
    Private ReadOnly answered As New HashSet(Of Form)
    Private WithEvents Ticker As New Windows.Forms.Timer With {.Interval = 100, .Enabled = True}

    ''' <summary>Shows the main window as the program does and waits until the activation dialog is skipped.</summary>
    Function Start() As Form1
        Dim main = Gold__DriveSpace_3.My.MyProject.Forms.Form1
        main.Show()
        WaitFor(Function() Skips > 0)
        Return main
    End Function

    ''' <summary>Pumps this thread's messages until done holds; fails after the given seconds.</summary>
    Sub WaitFor(ByVal done As Func(Of Boolean), Optional ByVal seconds As Integer = 40)
        Dim deadline = DateTime.Now.AddSeconds(seconds)
        Do
            If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
            If done() Then Return
            If DateTime.Now > deadline Then Throw New TimeoutException("Messages so far: " & String.Join(" | ", Messages))
            Application.DoEvents()
            Thread.Sleep(20)
        Loop
    End Sub

    Private Sub Ticker_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Ticker.Tick
        For Each form In Application.OpenForms.Cast(Of Form).ToList()
            If form.GetType().Name = "MessageBoxForm" AndAlso form.Visible AndAlso answered.Add(form) Then
                Dim text = CStr(form.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(form))
                Messages.Add(text)
                Dim reply = Answer(text)
                form.BeginInvoke(New Action(Sub() form.DialogResult = reply))
            ElseIf TypeOf form Is AktivacniDialog AndAlso form.Visible Then
                Dim dialog = DirectCast(form, AktivacniDialog)
                If WhileActivating IsNot Nothing Then
                    Dim hook = WhileActivating
                    WhileActivating = Nothing
                    activating = True
                    dialog.BeginInvoke(New Action(Sub()
                                                      Try
                                                          hook(dialog)
                                                      Catch ex As Exception
                                                          failure = ex
                                                      End Try
                                                      activating = False
                                                  End Sub))
                ElseIf Not activating AndAlso dialog.KryptonButton3.Visible Then
                    Skips += 1
                    dialog.BeginInvoke(New Action(Sub() dialog.KryptonButton3.PerformClick()))
                End If
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ticker.Dispose()
        For Each form In Application.OpenForms.Cast(Of Form).Where(Function(f) Not f.InvokeRequired).ToList()
            form.Dispose()
        Next
    End Sub
End Class
