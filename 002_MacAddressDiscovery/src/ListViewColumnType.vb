''' <summary>
''' Names the kind of data a list view column holds, numbered 1 to 4.
''' </summary>
Public Enum ListViewColumnType As Integer
    Text = 1
    Numeric = 2
    [Date] = 3
    AutoDetect = 4
End Enum
