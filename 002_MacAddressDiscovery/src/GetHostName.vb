''' <summary>
''' Public fields with no locking; fill them before another thread reads them.
''' </summary>
Public Class GetHostName
    Public IP As String
    Public lvi As ListViewItem
    Public tc As ThreadCounter
End Class
