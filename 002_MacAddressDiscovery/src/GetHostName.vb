''' <summary>
''' Public fields with no locking; fill them before another thread reads them.
''' </summary>
Public Class GetHostName
    Public IP As String
    Public lvi As ListViewItem
    Public tc As ThreadCounter

    Public Sub Main()
        Dim Name As String = ""
        Try
            Name = System.Net.Dns.GetHostEntry(IP).HostName
            ' An address that has no name can come back as itself: no name was found.
            If Name = IP Then Name = ""
        Catch
        End Try
        ' Added on the list's thread even when the lookup fails, as GetMACUI does, so every such
        ' item gets subitem 2.
        lvi.ListView.Invoke(New MethodInvoker(Sub() lvi.SubItems.Add(Name)))
        Threading.Interlocked.Increment(tc.Tc)
    End Sub
End Class
