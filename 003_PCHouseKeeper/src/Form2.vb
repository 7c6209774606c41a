''' <summary>
''' Quick Stats: the disk and memory figures with their pictures, kept up to date by Form1's timer.
''' </summary>
Public Class Form2

End Class
