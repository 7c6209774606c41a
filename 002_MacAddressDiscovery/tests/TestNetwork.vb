''' <summary>
''' One test host with a MAC address of its own: a network namespace joined to this machine by a
''' veth pair, on a subnet that only the two of them share, with its name in /etc/hosts so that no
''' name lookup leaves the machine. Needs root and the ip command.
''' </summary>
Public Class TestNetwork
    Implements IDisposable

    Public Const Range As String = "10.213.47.1"
    Public Const HostNumber As Integer = 10
    Public Const HostAddress As String = "10.213.47.10"
    Public Const HostName As String = "mac-scanner-test-host"
    Private Const HostsLine As String = HostAddress & " " & HostName
    Public ReadOnly HostMac As String

    Public Sub New()
        Dispose()
        Run("ip netns add mac-scanner-test")
        Run("ip link add msctest0 type veth peer name eth0 netns mac-scanner-test")
        Run("ip addr add " & Range & "/24 dev msctest0 && ip link set msctest0 up")
        Run("ip netns exec mac-scanner-test sh -c 'ip addr add " & HostAddress & "/24 dev eth0 && ip link set eth0 up'")
        HostMac = Run("ip netns exec mac-scanner-test cat /sys/class/net/eth0/address").Trim()
        IO.File.AppendAllText("/etc/hosts", HostsLine & vbLf)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Run("ip netns del mac-scanner-test; ip link del msctest0; true")
        IO.File.WriteAllLines("/etc/hosts", IO.File.ReadAllLines("/etc/hosts").Where(Function(Line) Line <> HostsLine))
    End Sub

    Private Shared Function Run(ByVal Command As String) As String
        Dim Start As New ProcessStartInfo("sh", "-c """ & Command & """ 2>/dev/null")
        Start.UseShellExecute = False
        Start.RedirectStandardOutput = True
        Using Shell As Process = Process.Start(Start)
            Dim Output As String = Shell.StandardOutput.ReadToEnd()
            Shell.WaitForExit()
            If Shell.ExitCode <> 0 Then Throw New InvalidOperationException("failed: " & Command)
            Return Output
        End Using
    End Function
End Class
