' Collects Win32 constants and P/Invoke declarations for enumerating network resources through the
' WNet functions in mpr.dll, plus SendMessage from user32. A caller opens an enumeration with
' WNetOpenEnum, reads entries with WNetEnumResource and must release the handle with
' WNetCloseEnum. Both structures follow the NETRESOURCE field order. NETRESOURCE_REAL passes its
' names as marshalled strings into the open call. NETRESOURCE receives them as raw Integer
' addresses that the caller has to read itself.
Imports System.Runtime.InteropServices
Namespace BL
Public Class API
    Public Const RESOURCE_CONNECTED As Integer = 1
    Public Const RESOURCE_GLOBALNET As Integer = 2
    Public Const RESOURCE_REMEMBERED As Integer = 3
    Public Const RESOURCEDISPLAYTYPE_DIRECTORY As Long = 9
    Public Const RESOURCEDISPLAYTYPE_DOMAIN As Long = 1
    Public Const RESOURCEDISPLAYTYPE_FILE As Long = 4
    Public Const RESOURCEDISPLAYTYPE_GENERIC As Long = 0
    Public Const RESOURCEDISPLAYTYPE_GROUP As Long = 5
    Public Const RESOURCEDISPLAYTYPE_NETWORK As Long = 6
    Public Const RESOURCEDISPLAYTYPE_ROOT As Long = 7
    Public Const RESOURCEDISPLAYTYPE_SERVER As Long = 2
    Public Const RESOURCEDISPLAYTYPE_SHARE As Long = 3
    Public Const RESOURCEDISPLAYTYPE_SHAREADMIN As Long = 8
    Public Const RESOURCETYPE_ANY As Integer = 0
    Public Const RESOURCETYPE_DISK As Integer = 1
    Public Const RESOURCETYPE_PRINT As Integer = 2
    ''' <summary>
    ''' As an Integer literal, &amp;HFFFFFFFF is -1.
    ''' </summary>
    Public Const RESOURCETYPE_UNKNOWN As Integer = &HFFFFFFFF
    Public Const RESOURCEUSAGE_ALL As Integer = 0
    Public Const RESOURCEUSAGE_CONNECTABLE As Integer = 1
    Public Const RESOURCEUSAGE_CONTAINER As Integer = 2
    ''' <summary>
    ''' &amp;H80000000 has only the top bit set, so as an Integer it is Integer.MinValue.
    ''' </summary>
    Public Const RESOURCEUSAGE_RESERVED As Integer = &H80000000
    Public Const NO_ERROR As Integer = 0
    ''' <summary>
    ''' WNetEnumResource returns 234 when the buffer cannot hold even one entry, and it sets
    ''' lpBufferSize to the size needed.
    ''' </summary>
    Public Const ERROR_MORE_DATA As Integer = 234
    ''' <summary>
    ''' Passed as lpcCount, -1 asks WNetEnumResource for as many entries as the buffer can hold.
    ''' </summary>
    Public Const RESOURCE_ENUM_ALL As Integer = -1

    Public Declare Auto Function SendMessage Lib "user32" (ByVal hwnd As IntPtr, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

    ''' <summary>
    ''' The ANSI entry point is used, so the strings in NETRESOURCE_REAL are marshalled as ANSI. The
    ''' handle comes back as a 32-bit Integer.
    ''' </summary>
    Public Declare Ansi Function WNetOpenEnum Lib "mpr.dll" Alias "WNetOpenEnumA" (ByVal dwScope As Integer, ByVal dwType As Integer, ByVal dwUsage As Integer, <MarshalAs(UnmanagedType.Struct)> ByRef lpNetResource As NETRESOURCE_REAL, ByRef lphEnum As Integer) As Integer

    Public Declare Ansi Function WNetEnumResource Lib "mpr.dll" Alias "WNetEnumResourceA" (ByVal hEnum As Integer, ByRef lpcCount As Integer, <MarshalAs(UnmanagedType.Struct)> ByRef lpBuffer As NETRESOURCE, ByRef lpBufferSize As Integer) As Integer

    Public Declare Ansi Function WNetCloseEnum Lib "mpr.dll" Alias "WNetCloseEnum" (ByVal hEnum As Integer) As Integer

    Public Structure NETRESOURCE
        Public dwScope As Integer
        Public dwType As Integer
        Public dwDisplayType As Integer
        Public dwUsage As Integer
        ''' <summary>
        ''' These four name fields hold 32-bit addresses of ANSI strings in the enumeration buffer,
        ''' not managed strings.
        ''' </summary>
        Public pLocalName As Integer
        Public pRemoteName As Integer
        Public pComment As Integer
        Public pProvider As Integer
    End Structure

    Public Structure NETRESOURCE_REAL
        Public dwScope As Integer
        Public dwType As Integer
        Public dwDisplayType As Integer
        Public dwUsage As Integer
        Public sLocalName As String
        Public sRemoteName As String
        Public sComment As String
        Public sProvider As String
    End Structure
End Class
End Namespace
