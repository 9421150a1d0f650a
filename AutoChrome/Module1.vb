''' <summary>
''' Pauses about mSec milliseconds while still pumping Windows Forms messages.
''' </summary>
Module Module1

    Public Sub SleepDoEvents(ByVal mSec As Long)
        Dim pos As Long
        ' Rounds up to 100 ms steps: 250 gives three sleeps, 0 none.
        For pos = 0 To mSec - 1 Step 100
            System.Threading.Thread.Sleep(100)
            System.Windows.Forms.Application.DoEvents()
        Next
    End Sub
End Module
