Public Class ComTimer
    ''' <summary>
    ''' Must be assigned before StartTimer or StopTimer runs, since both call Change on it.
    ''' </summary>
    Public Shared Comtimer As System.Threading.Timer

    Public Shared Sub TimerProc(ByVal state As Object)
        galneRaData.cnt = galneRaData.cnt + 1
    End Sub
    Public Shared Sub StartTimer()
        ' Fires the first tick at once, then every 10 ms.
        Comtimer.Change(0, 10)
    End Sub
    Public Shared Sub StopTimer()
        ' Suspends ticks without disposing, so StartTimer can resume them.
        Comtimer.Change(System.Threading.Timeout.Infinite, _
                                         System.Threading.Timeout.Infinite)
    End Sub
End Class
