''' <summary>
''' Three-way comparison outcome, valued -1, 0 or 1 like signed comparisons.
''' </summary>
Public Enum CompareResult As Integer
    FirstIsSmallerThanSecond = -1
    FirstIsEqualToSecond = 0
    FirstIsBiggerThanSecond = 1
End Enum
