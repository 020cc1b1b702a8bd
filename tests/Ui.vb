Imports System.Threading

''' <summary>
''' Runs test bodies on one long-lived STA thread with a message loop, as the program runs on its
''' main thread: My.Forms default instances are per thread, so every test reaches the same main form.
''' </summary>
Friend NotInheritable Class Ui
    Private Shared ReadOnly _invoker As Control = Start()

    Private Shared Function Start() As Control
        ' The runner works in the tests' own folder; the ports are in the one tests/run made.
        Environment.CurrentDirectory = Environment.GetEnvironmentVariable("PORTS_FOLDER")
        Dim invoker As Control = Nothing
        Dim ready As New ManualResetEvent(False)
        Dim loopThread As New Thread(Sub()
                                         invoker = New Control()
                                         invoker.CreateControl()
                                         ready.Set()
                                         Application.Run()
                                     End Sub)
        loopThread.SetApartmentState(ApartmentState.STA)
        loopThread.IsBackground = True
        loopThread.Start()
        ready.WaitOne()
        Return invoker
    End Function

    ''' <summary>Runs body on the UI thread and rethrows what it throws.</summary>
    Public Shared Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        _invoker.Invoke(New MethodInvoker(Sub()
                                              Try
                                                  body()
                                              Catch ex As Exception
                                                  failure = ex
                                              End Try
                                          End Sub))
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
    End Sub

    ''' <summary>
    ''' The program's main form, shown (and so loaded) once, with DataReceived raised on its
    ''' DataAccess port as the launcher does; call only inside Run.
    ''' </summary>
    Public Shared ReadOnly Property Main As iIIIview
        Get
            Dim form As iIIIview = Global.gallaLix.My.MyProject.Forms.iIIIview
            If Not form.Visible Then
                Global.Launcher.Launcher.StartRaising(Access.SerialPort1)
                form.Show()
            End If
            Return form
        End Get
    End Property

    ''' <summary>The program's DataAccess, as the main form reaches it.</summary>
    Public Shared ReadOnly Property Access As DataAccess
        Get
            Return Global.gallaLix.My.MyProject.Forms.DataAccess
        End Get
    End Property
End Class
