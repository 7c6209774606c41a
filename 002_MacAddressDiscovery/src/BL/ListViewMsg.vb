' Defines ListView message values for auto-sizing a column through SendMessage.
Namespace BL
Public Class ListViewMsg
    Public Const LVM_FIRST As Integer = &H1000
    Public Const LVM_SETCOLUMNWIDTH As Integer = LVM_FIRST + 30
    Public Const LVSCW_AUTOSIZE_USEHEADER As Integer = -2
End Class
End Namespace
