''' <summary>
''' Long0 and its bytes share one place in memory; Byte0 is Long0's lowest byte.
''' </summary>
<Runtime.InteropServices.StructLayout(Runtime.InteropServices.LayoutKind.Explicit)>
Public Structure IntegerTypes
    <Runtime.InteropServices.FieldOffset(0)> Public Long0 As Long
    <Runtime.InteropServices.FieldOffset(0)> Public Byte0 As Byte
    <Runtime.InteropServices.FieldOffset(1)> Public Byte1 As Byte
    <Runtime.InteropServices.FieldOffset(2)> Public Byte2 As Byte
    <Runtime.InteropServices.FieldOffset(3)> Public Byte3 As Byte
    <Runtime.InteropServices.FieldOffset(4)> Public Byte4 As Byte
    <Runtime.InteropServices.FieldOffset(5)> Public Byte5 As Byte
End Structure
