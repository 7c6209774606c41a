''' <summary>
''' Wipes the file named first on the command line with the standard named second, printing each
''' Proceso value and the event that ended the wipe: Fin, Cancelado or ErrorProceso.
''' </summary>
Module Program

    Private WithEvents Wipe As Free_Delete.FreeDelete

    Function Main(ByVal Args() As String) As Integer
        If Args.Length <> 2 Then
            Console.Error.WriteLine("usage: FreeDeleteExample.exe FILE STANDARD   (STANDARD: Simple, Gutmann, ...)")
            Return 2
        End If
        Wipe = New Free_Delete.FreeDelete(Args(0))
        CallByName(Wipe, Args(1), CallType.Method, Args(0))
        Return 0
    End Function

    Private Sub Wipe_Proceso(ByVal Current As Byte) Handles Wipe.Proceso
        Console.WriteLine("Proceso " & Current)
    End Sub

    Private Sub Wipe_Fin() Handles Wipe.Fin
        Console.WriteLine("Fin")
    End Sub

    Private Sub Wipe_Cancelado() Handles Wipe.Cancelado
        Console.WriteLine("Cancelado")
    End Sub

    Private Sub Wipe_ErrorProceso() Handles Wipe.ErrorProceso
        Console.WriteLine("ErrorProceso")
    End Sub

End Module
