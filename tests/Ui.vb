Imports System.Reflection
Imports System.Threading

' The tests share the program's one main form on one UI thread: one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs test bodies on one long-lived STA thread with a message loop, as the program runs on its
''' main thread: My.Forms default instances are per thread, so every test reaches the same main form.
''' </summary>
Friend NotInheritable Class Ui
    Private Shared ReadOnly _invoker As Control = Start()
    Private Shared _answer As DialogResult
    Private Shared _texts As New List(Of String)
    Private Shared _dialog As FileDialog
    Private Shared _file As String

    Private Shared Function Start() As Control
        ' The runner works in the tests' own folder; the ports are in the one tests/run made.
        Environment.CurrentDirectory = Environment.GetEnvironmentVariable("PORTS_FOLDER")
        Dim invoker As Control = Nothing
        Dim ready As New ManualResetEvent(False)
        Dim loopThread As New Thread(Sub()
                                         invoker = New Control()
                                         invoker.CreateControl()
                                         Dim watcher As New System.Windows.Forms.Timer() With {.Interval = 50}
                                         AddHandler watcher.Tick, AddressOf Watch
                                         watcher.Start()
                                         ready.Set()
                                         Application.Run()
                                     End Sub)
        loopThread.SetApartmentState(ApartmentState.STA)
        loopThread.IsBackground = True
        loopThread.Start()
        ready.WaitOne()
        ' The loop ends before the runner exits, so that no paint is cut off half way.
        AddHandler AppDomain.CurrentDomain.ProcessExit, Sub()
                                                            invoker.BeginInvoke(New MethodInvoker(AddressOf Application.ExitThread))
                                                            loopThread.Join(5000)
                                                        End Sub
        Return invoker
    End Function

    ''' <summary>
    ''' Runs body on the UI thread and rethrows what it throws; a message box that body does not
    ''' answer (see Answering) fails the test.
    ''' </summary>
    Public Shared Sub Run(ByVal body As Action)
        Dim failure As Exception = Nothing
        Dim unexpected As List(Of String) = Nothing
        _invoker.Invoke(New MethodInvoker(Sub()
                                              _texts = New List(Of String)
                                              unexpected = _texts
                                              Try
                                                  body()
                                              Catch ex As Exception
                                                  failure = ex
                                              End Try
                                          End Sub))
        If failure IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(failure).Throw()
        Assert.Empty(unexpected)
    End Sub

    ''' <summary>
    ''' Ticks on the UI thread, also inside modal loops: answers each message box with _answer and
    ''' records its text (with no answer set the box is unexpected: it gets No and the test fails),
    ''' and fills _dialog in with _file once it is shown.
    ''' </summary>
    Private Shared Sub Watch(ByVal sender As Object, ByVal e As EventArgs)
        For Each open As Form In Application.OpenForms
            If open.Visible And open.GetType().Name = "MessageBoxForm" Then
                _texts.Add(CStr(open.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(open)))
                open.DialogResult = If(_answer = DialogResult.None, DialogResult.No, _answer)
                Exit Sub
            End If
        Next
        If _dialog Is Nothing Then Exit Sub
        Dim shown = CType(GetType(CommonDialog).GetField("form", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(_dialog), Form)
        If shown IsNot Nothing AndAlso shown.Visible Then
            CType(GetType(FileDialog).GetField("fileNameComboBox", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(_dialog), ComboBox).Text = _file
            CType(GetType(FileDialog).GetField("openSaveButton", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(_dialog), Button).PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Runs body (inside Run) answering each message box it shows with answer, and dialog with file;
    ''' returns the message boxes' texts.
    ''' </summary>
    Public Shared Function Answering(ByVal answer As DialogResult, ByVal body As Action, Optional ByVal dialog As FileDialog = Nothing, Optional ByVal file As String = Nothing) As List(Of String)
        Dim outer As List(Of String) = _texts
        Dim texts As New List(Of String)
        _texts = texts
        _answer = answer
        _dialog = dialog
        _file = file
        Try
            body()
        Finally
            _answer = DialogResult.None
            _dialog = Nothing
            _texts = outer
        End Try
        Return texts
    End Function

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

    ''' <summary>Runs body on the UI thread with the main form connected to the drive stand-in.</summary>
    Public Shared Sub Online(ByVal body As Action(Of iIIIview))
        Run(Sub()
                Dim form = Main
                LinkTests.Connect(form)
                Try
                    Assert.True(galneRaData.OnLine)
                    body(form)
                Finally
                    form.ComButtun1.Checked = False
                End Try
            End Sub)
    End Sub

    ''' <summary>Runs body with the working folder an empty one, where no port is found.</summary>
    Public Shared Sub WithoutPorts(ByVal body As Action)
        Dim before = Environment.CurrentDirectory
        Environment.CurrentDirectory = IO.Directory.CreateDirectory(IO.Path.Combine(IO.Path.GetTempPath(), "noports")).FullName
        Try
            body()
        Finally
            Environment.CurrentDirectory = before
        End Try
    End Sub

    ''' <summary>Runs two full cycles of the live monitor's three phases.</summary>
    Public Shared Sub Poll(ByVal form As iIIIview)
        For i = 1 To 6
            form.TicTimer_Tick(form.TicTimer, EventArgs.Empty)
        Next
    End Sub

    ''' <summary>Writes value to the drive's id, through the program's DataSet.</summary>
    Public Shared Sub Store(ByVal id As Integer, ByVal value As Integer)
        Access.DataSet(galneRaData.AxisNo, id, CStr(value))
    End Sub

    ''' <summary>Reads the drive's id, through the program's DataGet.</summary>
    Public Shared Function Held(ByVal id As Integer) As Integer
        Return Access.DataGet(galneRaData.AxisNo, id)
    End Function

    ''' <summary>Raises control's protected On(name) with e, as a user's key or choice does.</summary>
    Public Shared Sub Raise(ByVal control As Control, ByVal name As String, ByVal e As EventArgs)
        control.GetType().GetMethod("On" & name, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {e.GetType()}, Nothing).Invoke(control, New Object() {e})
    End Sub

    ''' <summary>Types text into box and presses key, as a user does.</summary>
    Public Shared Sub Type(ByVal box As TextBox, ByVal text As String, ByVal key As Char)
        box.Text = text
        Raise(box, "KeyPress", New KeyPressEventArgs(key))
    End Sub
End Class
