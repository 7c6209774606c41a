''' <summary>
''' Runs a subnet scan on a worker thread and fills a list view with each host's IP, MAC and name.
''' main starts one GetMACUI thread per address and waits, then starts a GetHostName thread for each
''' host that produced a MAC and waits again. Both waits compare the shared counter, raised by
''' finished workers, with mcol, which holds every worker started.
''' </summary>
Public Class mainui
    Public subnet As String
    Public listv As System.Windows.Forms.ListView
    Public sbar As System.Windows.Forms.StatusBar
    Private tc As New ThreadCounter
    Private mcol As New Collection

    Public Sub main()
        Dim sgil As New MacAddressDiscovery.GetSubnetList
        Dim ipc As Collection
        ipc = sgil.GetIPListInCollection(subnet)
        ' This runs on a worker thread, and a control may only be changed on the thread that owns
        ' it, so every change to the list and the status bar is handed to that thread with Invoke.
        listv.Invoke(New MethodInvoker(Sub()
            listv.Clear()
            sbar.Panels(0).Text = "Scanning..."
            For Each s As String In {"IP Address", "MAC Address", "Computer Name"}
                Dim colhead As New System.Windows.Forms.ColumnHeader
                colhead.Text = s
                listv.Columns.Add(colhead)
            Next

            sbar.Panels(0).Text = "Scanning for MAC..."
        End Sub))

        For Each IP As String In ipc
            Dim MacUI As New MacAddressDiscovery.GetMACUI
            MacUI.IP = IP
            Dim lvi As New System.Windows.Forms.ListViewItem(IP)
            listv.Invoke(New MethodInvoker(Sub() listv.Items.Add(lvi)))
            MacUI.lvi = lvi
            MacUI.tc = tc
            mcol.Add(MacUI)
            Dim t As New Threading.Thread(AddressOf MacUI.main)
            t.Start()
        Next

        ' Polling wait: the counter reaches mcol.Count only when every MAC worker has finished.
        While tc.Tc < mcol.Count
            Threading.Thread.Sleep(100)
        End While

        listv.Invoke(New MethodInvoker(Sub() sbar.Panels(0).Text = "Scanning for HostNames..."))

        For Each lvi As System.Windows.Forms.ListViewItem In listv.Items
            ' Subitem 1 holds the MAC text, which is empty when ARP failed, so only answering
            ' hosts get a name lookup.
            If lvi.SubItems(1).Text.Length > 0 Then
                Dim ghost As New MacAddressDiscovery.GetHostName
                ghost.IP = lvi.SubItems(0).Text
                ghost.lvi = lvi
                ghost.tc = tc
                mcol.Add(ghost)
                Dim t As New Threading.Thread(AddressOf ghost.Main)
                t.Start()
            End If
        Next

        ' The counter is never reset, so this target counts both phases together.
        While tc.Tc < mcol.Count
            Threading.Thread.Sleep(100)
        End While

        listv.Invoke(New MethodInvoker(Sub()
            sbar.Panels(0).Text = "Terminated"
            Dim api As New MacAddressDiscovery.BL.API
            Dim lvmsg As New MacAddressDiscovery.BL.ListViewMsg
            Dim i As Integer
            For i = 0 To listv.Columns.Count - 1
                ' The Win32 column-width message with autosize-by-header fits each column to both
                ' its contents and its heading.
                api.SendMessage(listv.Handle, lvmsg.LVM_SETCOLUMNWIDTH, i, lvmsg.LVSCW_AUTOSIZE_USEHEADER)
            Next
        End Sub))

    End Sub

End Class
