''' <summary>
''' Waits about mSec milliseconds in 100 ms sleeps, processing pending UI messages between them.
''' </summary>
Module Module1
    Sub SleepDoEvents(mSec As Long)
        Dim i As Long
        ' Rounds up to whole 100 ms steps, so 250 gives i = 0, 100, 200 and about 300 ms; zero or
        ' negative waits nothing.
        For i = 0 To mSec - 1 Step 100
            System.Threading.Thread.Sleep(100)
            Application.DoEvents()
        Next
    End Sub
End Module
