''' <summary>
''' Called after large tables are cleared or replaced, so the memory they held is given back
''' before the next load.
''' </summary>
Public Class FreeMemory
    Public Shared Sub FlushMemory()
        GC.Collect()
        GC.WaitForPendingFinalizers()
        GC.Collect()
    End Sub
End Class
