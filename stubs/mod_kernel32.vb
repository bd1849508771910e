''' <summary>
''' Stand-in for the Windows kernel32 calls QueryPerformanceCounter, QueryPerformanceFrequency and
''' Sleep, which Mono cannot load; it does their work with the framework's high-resolution counter
''' and a thread sleep.
''' </summary>
Module mod_kernel32

    Function QueryPerformanceCounter(ByRef lpPerformanceCount As Long) As Integer
        lpPerformanceCount = System.Diagnostics.Stopwatch.GetTimestamp()
        Return 1
    End Function

    Function QueryPerformanceFrequency(ByRef lpFrequency As Long) As Integer
        lpFrequency = System.Diagnostics.Stopwatch.Frequency
        Return 1
    End Function

    Sub Sleep(ByVal dwMilliseconds As Integer)
        System.Threading.Thread.Sleep(dwMilliseconds)
    End Sub

End Module
