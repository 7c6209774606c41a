''' <summary>
''' IP, lvi and tc must be set before main runs on its worker thread.
''' </summary>
Public Class GetMACUI
    Public IP As String
    Public lvi As System.Windows.Forms.ListViewItem
    Public tc As MacAddressDiscovery.ThreadCounter

    Public Sub main()
        Dim gmac As New MacAddressDiscovery.GetMac
        Dim Mac As String = gmac.GetMACStringHex(gmac.GetMacAddress(Me.IP))
        Dim lvs As New System.Windows.Forms.ListViewItem.ListViewSubItem
        lvs.Text = Mac
        ' Added even when the lookup fails, so every item gets subitem 1. The item belongs to the
        ' list's thread, so the change is made there.
        lvi.ListView.Invoke(New MethodInvoker(Sub() lvi.SubItems.Add(lvs)))
        Threading.Interlocked.Increment(tc.Tc)

    End Sub

End Class
