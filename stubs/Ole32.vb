' Stand-in for COM's ole32.dll (CoInitialize), which this machine lacks. There is no COM apartment
' to set up here: the call succeeds (S_OK) as it does on Windows on a thread's first call.

Public Module Ole32

    Public Function CoInitialize(ByVal pvReserved As Integer) As Integer
        Return 0
    End Function

End Module
