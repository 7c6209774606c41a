' Hosts the main window. A scan request from either the button or the menu copies the list view,
' status bar and subnet text into a new mainui object and runs its main method on a separate
' thread. Clicking a column header re-sorts the list by that column. On load, the whole
' application ends unless a process with one particular name is running.
Imports System.Net.Sockets
Imports MacAddressDiscovery.BL.API
Imports System.Threading
Imports System.Net.NetworkInformation
Imports System.Security.Permissions


Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Windows Forms needs an STA thread. Application.Run blocks until the default Form1 instance
    ''' closes.
    ''' </summary>
    <STAThread()>
    Public Shared Sub Main()
        Application.Run(My.Forms.Form1)
    End Sub

    Private Sub discovermac_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles discovermac.Click
        ' Each click builds a new mainui, so several scans can run at once, all writing into the
        ' same list and status bar.
        Dim thm As New mainui
        thm.listv = listv
        thm.sbar = SBar
        thm.subnet = Me.subnettext.Text
        ' As a foreground thread, it keeps the process alive until main returns, even after the
        ' form closes.
        Dim th As New Thread(AddressOf thm.main)
        th.Start()
    End Sub

    ''' <summary>
    ''' Created on the first header click and kept, so its column and order carry over between
    ''' clicks.
    ''' </summary>
    Private sorter As ListViewItemSorter
    Private Sub listv_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles listv.ColumnClick
        If IsNothing(sorter) Then sorter = New ListViewItemSorter
        sorter.Column = e.Column

        sorter.InvertSortOrder()
        ' Assigning ListViewItemSorter already sorts the list, so Sort is called only once a
        ' sorter is in place.
        If IsNothing(listv.ListViewItemSorter) Then
            listv.ListViewItemSorter = sorter
        Else
            listv.Sort()
        End If

    End Sub
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Matches that exact process name only. If none is found, End stops the program at once
        ' and skips normal form closing.
        Dim procs = Process.GetProcessesByName("PC House Keeper 2012")
        If procs.Length = 0 Then
            MessageBox.Show("This application must be started from PC House Keeper 2012")
            End
        End If
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub
    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        ' Starts a scan the same way discovermac_Click does.
        Dim thm As New mainui
        thm.listv = listv
        thm.sbar = SBar
        thm.subnet = Me.subnettext.Text
        Dim th As New Thread(AddressOf thm.main)
        th.Start()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Me.Close()
    End Sub

End Class
