Public Class GetSubnetList

    Public Function GetIPListInCollection(ByVal subnet As String) As Collection
        Dim first3Octets() As String = Split(subnet, ".")
        If UBound(first3Octets) <> 3 Then Return Nothing
        Dim result As New Collection
        Dim i As Integer
        For i = 1 To 255 'Will not do 0 and broadcast 255.255.255.255
            first3Octets(3) = i
            result.Add(Join(first3Octets, "."))
        Next
        Return result
    End Function

    Public Function GetIPListInArray(ByVal subnet As String) As String()
        Dim first3Octets() As String = Split(subnet, ".")
        If UBound(first3Octets) <> 3 Then Return Nothing
        ' 255 slots; index i-1 maps host 1 to slot 0 and host 255 to slot 254.
        Dim result(254) As String
        Dim i As Integer
        For i = 1 To 255 'Will not do 0 and broadcast 255.255.255.255
            first3Octets(3) = i
            result(i - 1) = Join(first3Octets, ".")
        Next
        Return result
    End Function

    Public Function GetIPAddressListInArray(ByVal subnet As String) As System.Net.IPAddress()
        Dim first3Octets() As String = Split(subnet, ".")
        If UBound(first3Octets) <> 3 Then Return Nothing
        Dim result(254) As System.Net.IPAddress
        Dim i As Integer
        For i = 1 To 255 'Will not do 0 and broadcast 255.255.255.255
            first3Octets(3) = i
            ' Parse throws if the first three parts are not valid numbers, while the string
            ' versions copy them unchecked.
            result(i - 1) = System.Net.IPAddress.Parse(Join(first3Octets, "."))
        Next
        Return result
    End Function

    Public Function GetIPAddressListInCollection(ByVal subnet As String) As Collection
        Dim first3Octets() As String = Split(subnet, ".")
        If UBound(first3Octets) <> 3 Then Return Nothing
        Dim result As New Collection
        Dim i As Integer
        For i = 1 To 255 'Will not do 0 and broadcast 255.255.255.255
            first3Octets(3) = i
            result.Add(System.Net.IPAddress.Parse(Join(first3Octets, ".")))
        Next
        Return result
    End Function

End Class
