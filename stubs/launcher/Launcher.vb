' Stand-in for SerialPort.DataReceived, which Mono never raises on Linux. It loads the program named
' by its first argument, raises the event on the program's own DataAccess port from one background
' thread whenever bytes wait, and then runs the program's entry point on its main thread with the
' remaining arguments.
Imports System.IO.Ports
Imports System.Reflection
Imports System.Threading

Public Module Launcher

    <STAThread()>
    Sub Main(ByVal args As String())
        Dim program As Assembly = Assembly.LoadFrom(args(0))
        ' My.Forms default instances are per thread: the DataAccess made here, on the thread that
        ' runs the program, is the one the program uses.
        Dim forms As Object = program.GetType("gallaLix.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Dim access As Object = forms.GetType().GetProperty("DataAccess").GetValue(forms)
        StartRaising(CType(access.GetType().GetProperty("SerialPort1").GetValue(access), SerialPort))
        Dim rest(args.Length - 2) As String
        Array.Copy(args, 1, rest, 0, rest.Length)
        program.EntryPoint.Invoke(Nothing, New Object() {rest})
    End Sub

    ''' <summary>
    ''' Raises port's DataReceived from one long-lived background thread while the port is open and
    ''' bytes wait. What a handler throws is caught, so the thread lives on.
    ''' </summary>
    Public Sub StartRaising(ByVal port As SerialPort)
        Dim raise As MethodInfo = GetType(SerialPort).GetMethod("OnDataReceived", BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {GetType(SerialDataReceivedEventArgs)}, Nothing)
        Dim received As Object = Activator.CreateInstance(GetType(SerialDataReceivedEventArgs), BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Object() {SerialData.Chars}, Nothing)
        Dim raiser As New Thread(Sub()
                                     Do
                                         Try
                                             If port.IsOpen AndAlso port.BytesToRead > 0 Then raise.Invoke(port, New Object() {received})
                                         Catch ex As Exception
                                         End Try
                                         Thread.Sleep(1)
                                     Loop
                                 End Sub)
        raiser.IsBackground = True
        raiser.Start()
    End Sub
End Module
