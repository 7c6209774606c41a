''' <summary>
''' Shared counter that worker threads raise with Interlocked when they finish.
''' </summary>
Public Class ThreadCounter
    Public Tc As Integer = 0
End Class
