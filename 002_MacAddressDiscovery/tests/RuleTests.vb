''' <summary>
''' The rules that a scan rests on, apart from the window.
''' </summary>
Public Class RuleTests

    <Theory>
    <InlineData("10.1.2.3", True)>
    <InlineData("10.1.2", False)>
    <InlineData("10.1.2.3.4", False)>
    <InlineData("", False)>
    Public Sub OnlyAFourPartAddressGivesItsRangeFromOneTo255(ByVal Subnet As String, ByVal Valid As Boolean)
        Dim Addresses As Collection = New GetSubnetList().GetIPListInCollection(Subnet)
        If Valid Then
            Assert.Equal(Enumerable.Range(1, 255).Select(Function(Number) "10.1.2." & Number), Addresses.Cast(Of String)())
        Else
            ' Too few or too many parts, or empty text, must give Nothing rather than an empty
            ' collection.
            Assert.Null(Addresses)
        End If
    End Sub

    <Fact>
    Public Sub AMacIsWrittenAsSixTwoDigitHexPairsAndNoMacAsEmpty()
        Dim Mac As New GetMac
        ' Bytes 0, 26, 43, 60, 77, 94 are 00, 1a, 2b, 3c, 4d, 5e: lowercase, zero-padded, joined
        ' by colons.
        Assert.Equal("00:1a:2b:3c:4d:5e", Mac.GetMACStringHex({0, 26, 43, 60, 77, 94}))
        Assert.Equal("", Mac.GetMACStringHex(Nothing))
    End Sub

    <Fact>
    Public Sub GetHostNameAddsTheNameAndCountsItselfDone()
        Dim List As New ListView
        List.CreateControl()
        Dim Item As ListViewItem = List.Items.Add("127.0.0.1")
        Dim Lookup As New GetHostName With {.IP = "127.0.0.1", .lvi = Item, .tc = New ThreadCounter}
        Dim Worker As New Threading.Thread(AddressOf Lookup.Main)
        Worker.Start()
        ' The lookup runs on its own thread while this one pumps messages until tc.Tc reaches 1.
        WaitFor(Function() Lookup.tc.Tc = 1)
        Assert.Equal(1, Lookup.tc.Tc)
        Assert.Equal("localhost", Item.SubItems(1).Text)
    End Sub

End Class
