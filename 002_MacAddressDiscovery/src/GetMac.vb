''' <summary>
''' Looks up the hardware address of an IPv4 host by ARP and renders it as colon-separated hex.
''' GetMacAddress converts the dotted address with inet_addr and has SendARP fill a 64-bit buffer.
''' It then copies six bytes out through IntegerTypes, and that byte array is what GetMACStringHex
''' expects.
''' </summary>
Public Class GetMac

    Private Declare Function inet_addr Lib "wsock32.dll" (ByVal s As String) As Integer
    Private Declare Function SendARP Lib "iphlpapi.dll" (ByVal DestIP As Integer, ByVal SrcIP As Integer, ByRef pMacAddr As Long, ByRef PhyAddrLen As Integer) As Integer

    Public Function GetMacAddress(ByVal IP As String) As Byte()
        Dim DestIP As Int32 = inet_addr(IP)
        Dim SrcIP As Int32 = 0
        Dim MacAddr As Long
        Dim length As Int32 = 6
        Try
            ' A source address of 0 lets the system choose the interface. A nonzero return means
            ' no reply, and the function then falls through and returns Nothing, as it also does
            ' when the Catch swallows an exception.
            Dim ret As Int32 = SendARP(DestIP, SrcIP, MacAddr, length)
            If (ret = 0) Then
                If ((length <> 0) And (Not IsNothing(MacAddr))) Then
                    Dim integers As MacAddressDiscovery.IntegerTypes
                    integers = New IntegerTypes
                    integers.Long0 = MacAddr
                    Dim bytes(5) As Byte
                    bytes(0) = integers.Byte0
                    bytes(1) = integers.Byte1
                    bytes(2) = integers.Byte2
                    bytes(3) = integers.Byte3
                    bytes(4) = integers.Byte4
                    bytes(5) = integers.Byte5
                    Return bytes
                End If
            End If
        Catch
        End Try
    End Function

    ''' <summary>
    ''' Nothing yields an empty string, so a failed lookup shows as blank. Otherwise each of the six
    ''' bytes becomes two hex digits, e.g. {0,17,34,51,68,85} gives 00:11:22:33:44:55 once Left
    ''' drops the trailing colon.
    ''' </summary>
    Public Function GetMACStringHex(ByVal tab() As Byte) As String
        If (IsNothing(tab)) Then
            Return ""
        End If
        Dim i As Integer
        Dim m As String

        For i = 0 To 5
            m = m & customformat(tab(i)) & ":"
        Next
        Return Left(m, Len(m) - 1)

    End Function

    ''' <summary>
    ''' Pads to two digits: 10 formats as a and is returned as 0a.
    ''' </summary>
    Function customformat(ByVal c As Byte) As String
        Dim ret As String = Format(c, "x")
        Select Case Len(ret)
            Case 0
                ret = "00"
            Case 1
                ret = "0" & ret
        End Select
        Return ret
    End Function

End Class
