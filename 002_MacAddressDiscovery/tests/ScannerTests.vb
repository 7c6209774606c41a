''' <summary>
''' The MAC Scanner's window, opened as the program opens it, with PC House Keeper 2012 running.
''' A scan here covers only addresses of this machine: loopback, or the test hosts that
''' TestNetwork makes.
''' </summary>
Public Class ScannerTests
    Implements IClassFixture(Of HouseKeeperRunning), IDisposable

    ''' <summary>
    ''' xunit makes a new instance per test, so each test has its own window, while the fixture
    ''' stays up for the whole class.
    ''' </summary>
    Private ReadOnly Scanner As New Form1

    ''' <summary>
    ''' Taking the fixture makes xunit start PC House Keeper 2012 before any window of the class is
    ''' shown.
    ''' </summary>
    Public Sub New(ByVal Running As HouseKeeperRunning)
        Scanner.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Scanner.Dispose()
    End Sub

    Private Sub WaitForTheScan()
        ' The scan is over when the first status panel reads Terminated; the assert fails the test
        ' if 60 seconds pass first.
        WaitFor(Function() Scanner.SBar.Panels(0).Text = "Terminated", 60)
        Assert.Equal("Terminated", Scanner.SBar.Panels(0).Text)
    End Sub

    Private Function Column(ByVal Index As Integer) As String()
        ' A row without the subitem gives Nothing, so a missing cell differs from an empty one.
        Return Scanner.listv.Items.Cast(Of ListViewItem)().Select(Function(Item) If(Index < Item.SubItems.Count, Item.SubItems(Index).Text, Nothing)).ToArray()
    End Function

    <Fact>
    Public Sub ItOpensWhilePCHouseKeeperRuns()
        Assert.True(Scanner.Visible)
    End Sub

    <Fact>
    Public Sub FindDevicesNowListsEachTestHostsMacAndName()
        Using Network As New TestNetwork
            Scanner.subnettext.Text = TestNetwork.Range
            Scanner.discovermac.PerformClick()
            WaitForTheScan()
            Assert.Equal(255, Scanner.listv.Items.Count)
            Dim Host As ListViewItem = Scanner.listv.Items(TestNetwork.HostNumber - 1)
            Assert.Equal(TestNetwork.HostAddress, Host.Text)
            Assert.Equal(Network.HostMac, Host.SubItems(1).Text)
            Assert.Equal(TestNetwork.HostName, Host.SubItems(2).Text)
            Assert.Equal("", Scanner.listv.Items(TestNetwork.HostNumber).SubItems(1).Text)
        End Using
    End Sub

    <Fact>
    Public Sub StartSearchListsEveryAddressOfTheRangeOnce()
        Scanner.subnettext.Text = "127.0.0.1"
        Scanner.MenuItem2.PerformClick()
        WaitForTheScan()
        Assert.Equal({"IP Address", "MAC Address", "Computer Name"}, Scanner.listv.Columns.Cast(Of ColumnHeader)().Select(Function(Header) Header.Text))
        Assert.Equal(Enumerable.Range(1, 255).Select(Function(Number) "127.0.0." & Number), Column(0))
        Assert.All(Column(1), Sub(Mac) Assert.Equal("", Mac))
    End Sub

    <Fact>
    Public Sub AColumnClickSortsByItsTextFlippingTheOrderOnEachClick()
        For Each Row As String() In {({"10.0.0.2", "00:1a:2b:3c:4d:5e"}), ({"10.0.0.3"}), ({"10.0.0.1", "0a:00:00:00:00:01"})}
            Scanner.listv.Items.Add(New ListViewItem(Row))
        Next
        ' OnColumnClick is protected, so reflection raises ColumnClick as a header click would.
        Dim ClickColumn = Sub(Index As Integer) GetType(ListView).GetMethod("OnColumnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Scanner.listv, {New ColumnClickEventArgs(Index)})
        ' Column 1 holds 00:1a…, nothing and 0a:…; ascending puts the empty text first, then 00
        ' before 0a, giving .3, .2, .1; the next click reverses that.
        ClickColumn(1)
        Assert.Equal({"10.0.0.3", "10.0.0.2", "10.0.0.1"}, Column(0))
        ClickColumn(1)
        Assert.Equal({"10.0.0.1", "10.0.0.2", "10.0.0.3"}, Column(0))
        ClickColumn(0)
        Assert.Equal({"10.0.0.1", "10.0.0.2", "10.0.0.3"}, Column(0))
    End Sub

    <Fact>
    Public Sub QuitClosesTheWindow()
        ' Quit must dispose the window, not just hide it.
        Scanner.MenuItem3.PerformClick()
        Assert.True(Scanner.IsDisposed)
    End Sub

End Class
