' Waits about mSec milliseconds in 100 ms slices, handling UI events between them.
Imports System.Threading

Module Module1

    Public Sub SleepDoEvents(ByVal mSec As Long)
        ' Rounds up to whole slices: 250 gives three sleeps, and zero or less gives none.
        For i As Long = 0 To mSec - 1 Step 100
            Thread.Sleep(100)
            Application.DoEvents()
        Next
    End Sub
End Module
