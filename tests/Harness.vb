Imports TianApi
Imports System.Net
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Points the program's requests at the tianapi stand-in, presses controls as a user would, and answers
''' the windows that a job opens.
''' </summary>
Friend Module Harness
    Friend Const ProgramKey As String = "YOUR_TIANAPI_KEY"
    Private standInPort As Integer

    Friend Sub UseStandIn()
        If standInPort = 0 Then
            standInPort = FreePort()
            Dim server As New TianApiServer(standInPort, ProgramKey)
        End If
        UseProxy(standInPort)
    End Sub

    Friend Sub UseProxy(port As Integer)
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", port)
    End Sub

    ''' <summary>
    ''' A web proxy that answers every request with body, as a service that sends an odd answer.
    ''' </summary>
    Friend Function Answering(body As String) As HttpListener
        Dim port = FreePort()
        Dim listener As New HttpListener
        listener.Prefixes.Add(String.Format("http://+:{0}/", port))
        listener.Start()
        Threading.ThreadPool.QueueUserWorkItem(
            Sub()
                Try
                    While True
                        Dim context = listener.GetContext()
                        Dim bytes = Text.Encoding.UTF8.GetBytes(body)
                        context.Response.OutputStream.Write(bytes, 0, bytes.Length)
                        context.Response.Close()
                    End While
                Catch ex As HttpListenerException
                End Try
            End Sub)
        UseProxy(port)
        Return listener
    End Function

    Friend Function FreePort() As Integer
        Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        FreePort = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
    End Function

    ''' <summary>
    ''' Runs job; each window that it opens is read, then closed with answer. Gives the windows' texts in
    ''' order: a message box's message, else the window's title and its controls' texts.
    ''' </summary>
    Friend Function Windows(job As Action, Optional answer As DialogResult = DialogResult.OK) As List(Of String)
        Dim texts As New List(Of String)
        Dim seen As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form)())
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each window In Application.OpenForms.Cast(Of Form)().Where(AddressOf seen.Add).ToList()
                        Dim message = window.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        texts.Add(If(message IsNot Nothing, CStr(message.GetValue(window)), String.Join("|", {window.Text}.Concat(window.Controls.Cast(Of Control)().Select(Function(c) c.Text)))))
                        If window.Modal Then window.DialogResult = answer Else window.Close()
                    Next
                End Sub
            timer.Start()
            job()
        End Using
        Application.DoEvents()
        Return texts
    End Function

    ''' <summary>
    ''' Runs job on a thread of its own, so that the message loop that Application.Exit ends is not the
    ''' one that the other tests use.
    ''' </summary>
    Friend Sub Apart(job As Action)
        Dim failure As Exception = Nothing
        Dim own As New Threading.Thread(Sub()
                                            Try
                                                job()
                                            Catch ex As Exception
                                                failure = ex
                                            End Try
                                        End Sub)
        own.Start()
        own.Join()
        Application.DoEvents()
        If failure IsNot Nothing Then Throw New Exception(failure.Message, failure)
    End Sub

    ''' <summary>
    ''' Clicks a control, as the mouse does.
    ''' </summary>
    Friend Sub Press(control As Control)
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Waits while the form's timers and loads run.
    ''' </summary>
    Friend Sub Pump(milliseconds As Integer)
        Dim until = Date.Now.AddMilliseconds(milliseconds)
        While Date.Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub
End Module
