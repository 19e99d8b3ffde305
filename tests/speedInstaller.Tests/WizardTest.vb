<Assembly: CollectionBehavior(CollectionBehavior.CollectionPerAssembly)>

''' <summary>
''' Runs form work on one STA thread, where the program's default form instances live, and
''' rethrows on the test's thread what fails there.
''' </summary>
Friend Module Ui
    Private ReadOnly work As New Concurrent.BlockingCollection(Of Action)
    Private worker As Threading.Thread

    Sub Run(body As Action)
        If worker Is Nothing Then
            worker = New Threading.Thread(Sub()
                                              For Each item In work.GetConsumingEnumerable()
                                                  item()
                                              Next
                                          End Sub)
            worker.IsBackground = True
            worker.SetApartmentState(Threading.ApartmentState.STA)
            worker.Start()
        End If
        Dim failure As Runtime.ExceptionServices.ExceptionDispatchInfo = Nothing
        Using done As New Threading.ManualResetEventSlim
            work.Add(Sub()
                         Try
                             body()
                         Catch ex As Exception
                             failure = Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(ex)
                         End Try
                         done.Set()
                     End Sub)
            done.Wait()
        End Using
        If failure IsNot Nothing Then failure.Throw()
    End Sub

    Function DefaultForms() As Global.speedInstaller.My.MyProject.MyForms
        Return Global.speedInstaller.My.MyProject.Forms
    End Function

    Function Open(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().FirstOrDefault()
    End Function

    Sub Pump(done As Func(Of Boolean))
        Dim deadline As Date = Date.Now.AddSeconds(30)
        Do Until done() OrElse Date.Now > deadline
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
        Assert.True(done())
    End Sub

    Function StubsDir() As String
        Dim dir As New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        Do Until IO.Directory.Exists(IO.Path.Combine(dir.FullName, "stubs"))
            dir = dir.Parent
        Loop
        Return IO.Path.Combine(dir.FullName, "stubs")
    End Function
End Module

''' <summary>
''' Resets the Main fields that tests set, keeps the program offline unless a test answers for
''' the vendor's site, and disposes the forms that a test left open.
''' </summary>
Public MustInherit Class WizardTest
    Implements IDisposable

    Private ReadOnly savedProxy As IWebProxy = WebRequest.DefaultWebProxy
    Private listener As Sockets.TcpListener

    Protected Sub New()
        Main.pNetwork = False
        Main.successF = False
        Main.pInstallFN = Nothing
        Main.pCurrentDir = StubsDir()
        Main.pLocationX = 200
        Main.pLocationY = 100
        ' A proxy on a closed port: every request fails at once, as without network.
        Dim closed As New Sockets.TcpListener(IPAddress.Loopback, 0)
        closed.Start()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", CType(closed.LocalEndpoint, IPEndPoint).Port)
        closed.Stop()
    End Sub

    ''' <summary>
    ''' Answers every request with the status line, through WebRequest.DefaultWebProxy. With hold,
    ''' it sends the first bytes of a long body and never the rest.
    ''' </summary>
    Protected Sub Online(status As String, Optional hold As Boolean = False)
        listener = New Sockets.TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim server As Sockets.TcpListener = listener
        Dim answer As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 " & status & vbCrLf & "Content-Length: " &
            If(hold, "1000000", "0") & vbCrLf & vbCrLf & If(hold, "MZ", ""))
        Dim serve As New Threading.Thread(Sub()
                                              Try
                                                  Do
                                                      Dim client As Sockets.TcpClient = server.AcceptTcpClient()
                                                      client.GetStream().Read(New Byte(4095) {}, 0, 4096)
                                                      client.GetStream().Write(answer, 0, answer.Length)
                                                      If Not hold Then client.Close()
                                                  Loop
                                              Catch ex As Exception
                                                  ' The listener stopped.
                                              End Try
                                          End Sub)
        serve.IsBackground = True
        serve.Start()
        WebRequest.DefaultWebProxy = New WebProxy("127.0.0.1", CType(listener.LocalEndpoint, IPEndPoint).Port)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.Run(Sub()
                   For Each form As Form In Application.OpenForms.Cast(Of Form)().ToList()
                       form.Dispose()
                   Next
               End Sub)
        If listener IsNot Nothing Then listener.Stop()
        WebRequest.DefaultWebProxy = savedProxy
    End Sub
End Class
