''' <summary>
''' Pumps this thread's Windows Forms messages, so that timers tick and work handed to the thread
''' with Invoke is done, until Done answers True or Seconds have passed.
''' </summary>
Public Module Messages
    Public Sub WaitFor(ByVal Done As Func(Of Boolean), Optional ByVal Seconds As Integer = 10)
        Dim Limit As Date = Date.Now.AddSeconds(Seconds)
        While Not Done() AndAlso Date.Now < Limit
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        End While
    End Sub
End Module
