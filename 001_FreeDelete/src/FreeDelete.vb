' Overwrites a file in place with one or more passes and then deletes it. A pass can be a fixed
' byte, a rotating three-byte pattern or random bytes, and each pass is flushed to disk. Each
' public pass method fills the shared ByteArray to the length of Archivo, hands it to
' EscribeBuffer, and repeats for its pass count before calling DeleteFile. Random passes come from
' RandomBuffer and RandomByte, which draw on one Shared Random. Every fill loop polls the Shared
' flags Pausa and Parar and pumps Application.DoEvents, so a caller on the UI thread can pause or
' stop a run and hears the outcome through Proceso, Fin, ErrorProceso and Cancelado. Create the
' object with the path first, since buffer sizes come from Archivo, then call one pass method with
' that same path.
Imports System
Imports System.Text
Imports System.IO
''' <summary>
''' One instance serves one file. Archivo is fixed by the constructor, while ByteArray and Escribe
''' are reused by every pass. The loops pump DoEvents, so a UI handler could call a second pass
''' method on the same instance during a run. That call would replace ByteArray under the first one,
''' so only one method should run at a time per instance.
''' </summary>
Public Class FreeDelete

    ''' <summary>
    ''' Shared by every instance. While it is True, each fill loop spins on Application.DoEvents at
    ''' its current byte and resumes from that byte once it turns False. Nothing in this class sets
    ''' it; the caller owns it.
    ''' </summary>
    Public Shared Pausa As Boolean
    ''' <summary>
    ''' Shared stop request, checked once per byte. When True, the running method leaves its Try
    ''' block without writing the unfinished pass or deleting the file, then raises Cancelado;
    ''' passes already written stay on disk. This class never resets it, so the caller must set it
    ''' back to False before the next run, or a later run on a non-empty file stops at its first
    ''' byte.
    ''' </summary>
    Public Shared Parar As Boolean

    ''' <summary>
    ''' Source of every buffer size. It is built once from the constructor path, while each pass
    ''' method writes and deletes through its own Ruta argument, so both must name the same file.
    ''' FileInfo caches its data on first read, so the size used is the one seen at that moment.
    ''' </summary>
    Private Archivo As FileInfo
    ''' <summary>
    ''' Holds only the stream of the pass being written; EscribeBuffer opens a new one and closes it
    ''' on each call.
    ''' </summary>
    Private Escribe As FileStream

    ''' <summary>
    ''' Working buffer shared by the pass methods, RandomBuffer and EscribeBuffer. Its length equals
    ''' Archivo.Length, so each write covers the file from offset 0 to its original end. Pass
    ''' methods reallocate it after each write, so each fill starts from a zeroed array.
    ''' </summary>
    Private ByteArray As Byte()

    ''' <summary>
    ''' One generator for all instances, created with the default time-based seed when the class is
    ''' first used; RandomByte is the only code that reads it.
    ''' </summary>
    Private Shared Aleatorio As New Random

    ''' <summary>
    ''' Raised from the Catch of each pass method when any step throws, such as allocation, opening,
    ''' writing or deleting. The file may then be partly overwritten and still present.
    ''' </summary>
    Public Event ErrorProceso()
    ''' <summary>
    ''' Raised only after DeleteFile has returned, so the file is already gone when handlers run.
    ''' </summary>
    Public Event Fin()
    ''' <summary>
    ''' Progress value. Each method raises 0 at its start, then Contador at each checkpoint, and the
    ''' value climbs toward 100 across all passes together rather than once per pass. The 35-pass
    ''' method also raises a few fixed values between passes.
    ''' </summary>
    Public Event Proceso(ByVal Current As Byte)
    ''' <summary>
    ''' Raised after the Try block whenever Parar is True, which includes the early exit from a fill
    ''' loop. On that path the file has not been deleted.
    ''' </summary>
    Public Event Cancelado()

    ''' <summary>
    ''' Only records the path and does not touch the file. A missing file shows up later as
    ''' ErrorProceso, when a pass method first reads Archivo.Length inside its Try.
    ''' </summary>
    Public Sub New(ByVal Ruta As String)

        Archivo = New FileInfo(Ruta)

    End Sub

#Region "Algoritmos"

    ''' <summary>
    ''' Una pasada: Rellena el archivo con '255'. Luego borra.
    ''' </summary>
    ''' <param name="Ruta">Ruta del archivo que va a ser borrado.</param>
    ''' <remarks>
    ''' Una pasada: Rellena el archivo con '255'. Luego borra.
    ''' </remarks>
    Public Sub Simple(ByVal Ruta As String)
        ' One pass of &HFF over every byte, then deletion. An empty file gives a zero-length
        ' buffer and skips the loop, but it is still written, deleted and reported with Fin.
        Try
            ' ReDim takes an upper bound, hence Length - 1. A Length of 0 gives bound -1, which VB
            ' treats as an empty array.
            ReDim ByteArray(Archivo.Length - 1)
            ' Contador is the number of the next checkpoint. It is incremented before being
            ' raised, so the first report after 0 is 2.
            Dim Contador As Byte = 1
            RaiseEvent Proceso(0)
            ' Lets the UI process the 0 report before the long loop starts.
            Application.DoEvents()
            For I As Long = 0 To Archivo.Length - 1
                ByteArray(I) = 255
                ' Busy-waits while paused. DoEvents is what lets a UI handler clear Pausa, so
                ' without it this loop would never end on the UI thread. The check runs for every
                ' byte, so a pause takes effect at once.
                While Pausa
                    Application.DoEvents()
                End While
                ' Exit Try skips the write, the deletion and Fin. Control then falls to the Parar
                ' test after End Try, which raises Cancelado.
                If Parar Then Exit Try
                ' Checkpoints fall every Length / 100 bytes. For 1000 bytes the step is 10: at I =
                ' 10 Contador goes from 1 to 2 and 2 is reported, and at I = 990 it reaches 100.
                ' Only one checkpoint can match per byte, so for files under 100 bytes, where
                ' several checkpoints round to the same index, counting halts at the first
                ' repeated index.
                If CInt(I) = CInt((Archivo.Length / 100) * Contador) Then
                    Contador = Contador + 1
                    RaiseEvent Proceso(Contador)
                    Application.DoEvents()
                End If
            Next
            ' The whole buffer goes to disk in one write and is flushed before EscribeBuffer
            ' returns, so the deletion below acts on content that has already been overwritten.
            EscribeBuffer(Ruta, ByteArray)
            ' Runs only after the write succeeded; if EscribeBuffer throws, the file stays in
            ' place and ErrorProceso is raised. DeleteFile with only a path deletes permanently
            ' rather than sending the file to the recycle bin.
            My.Computer.FileSystem.DeleteFile(Ruta)
            ' Fin therefore means that both the overwrite and the deletion completed.
            RaiseEvent Fin()
            Application.DoEvents()
        Catch ex As Exception
            ' Any exception ends the method here, including an overflow, a locked file or a
            ' missing file. Exit Sub skips the Parar test below, so a failed run never also
            ' reports Cancelado.
            RaiseEvent ErrorProceso()
            Exit Sub
        End Try
        ' Reached after Exit Try or after a full run. If a handler sets Parar while DoEvents runs
        ' after Fin, the method also lands here, so Cancelado can follow Fin.
        If Parar Then
            RaiseEvent Cancelado()
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Una pasada: Rellena el archivo con '0'(cero). Luego borra.
    ''' </summary>
    ''' <param name="Ruta">Ruta del archivo que va a ser borrado.</param>
    ''' <remarks>
    ''' Una pasada: Rellena el archivo con '0'(cero). Luego borra.
    ''' Tipo: Reino Unido (Regimiento de banda estrecha de 7mo del Ejército del Rey)
    ''' Fecha: enero de 1993
    ''' Investigador: Guardia Profesional de Seguridad de Reino Unido
    ''' Método: Ingeniería Británica HMG IS5 Baaseline Standard (1 pasada)
    ''' </remarks>
    Public Sub British_HMG_IS5_Base_Line(ByVal Ruta As String)
        ' Same flow as Simple with &H00 as the fill byte: one pass, one write, deletion, then Fin.
        ' ReDim already leaves zeros; the loop is what gives this pass its pause, stop and
        ' progress behaviour.
        Try
            ReDim ByteArray(Archivo.Length - 1)
            Dim Contador As Byte = 1
            RaiseEvent Proceso(0)
            Application.DoEvents()
            For I As Long = 0 To Archivo.Length - 1
                ByteArray(I) = 0
                While Pausa
                    Application.DoEvents()
                End While
                If Parar Then Exit Try
                ' Same one-percent checkpoints as Simple, because this method has a single pass.
                If CInt(I) = CInt((Archivo.Length / 100) * Contador) Then
                    Contador = Contador + 1
                    RaiseEvent Proceso(Contador)
                    Application.DoEvents()
                End If
            Next
            EscribeBuffer(Ruta, ByteArray)
            My.Computer.FileSystem.DeleteFile(Ruta)
            RaiseEvent Fin()
            Application.DoEvents()
        Catch ex As Exception
            RaiseEvent ErrorProceso()
            Exit Sub
        End Try
        If Parar Then
            RaiseEvent Cancelado()
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' Una pasada: Rellena el archivo con números aleatorios calculables. Luego borra.
    ''' </summary>
    ''' <param name="Ruta">Ruta del archivo que va a ser borrado.</param>
    ''' <remarks>
    ''' Una pasada: Rellena el archivo con números aleatorios calculables. Luego borra.
    ''' Tipo: Rusia (Rusia estándar GOST P50739-95)
    ''' Fecha: 1995
    ''' Investigador: Gobierno de la Federación Rusa
    ''' Método: Estándar GOST R50739-95 de Información Procesada y Protección de la Información del Usuario desde el acceso no autorizado
    ''' </remarks>
    Public Sub Russian_GOST_P50739(ByVal Ruta As String)
        ' One pass of bytes drawn one at a time from the shared Random over 0 to 255, then the
        ' write and the deletion. The fill is done inline rather than through RandomBuffer, so the
        ' checkpoint step is Length / 100 as in Simple.
        Try
            ReDim ByteArray(Archivo.Length - 1)
            Dim Contador As Byte = 1
            RaiseEvent Proceso(0)
            Application.DoEvents()
            For I As Long = 0 To Archivo.Length - 1
                ' RandomByte with no arguments uses its defaults 0 and 255, so any byte value can
                ' appear at any position.
                ByteArray(I) = RandomByte()
                While Pausa
                    Application.DoEvents()
                End While
                If Parar Then Exit Try
                If CInt(I) = CInt((Archivo.Length / 100) * Contador) Then
                    Contador = Contador + 1
                    RaiseEvent Proceso(Contador)
                    Application.DoEvents()
                End If
            Next
            EscribeBuffer(Ruta, ByteArray)
            ' Drops the buffer reference once it is on disk; the next call to any pass method
            ' reallocates it.
            ByteArray = Nothing
            My.Computer.FileSystem.DeleteFile(Ruta)
            RaiseEvent Fin()
            Application.DoEvents()
        Catch ex As Exception
            RaiseEvent ErrorProceso()
            Exit Sub
        End Try
        If Parar Then
            RaiseEvent Cancelado()
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' 3 pasadas: 1 rellena el archivo con '0'(cero), el 2° con '255' y el 3° con '170'. Luego borra.
    ''' </summary>
    ''' <param name="Ruta">Ruta del archivo que va a ser borrado.</param>
    ''' <remarks>
    ''' 3 pasadas: 1 rellena el archivo con '0'(cero), el 2° con '255' y el 3° con '170'. Luego borra.
    ''' Tipo: USA (Fuerza Aérea Alternativa 5020)
    ''' Fecha: 1995
    ''' Investigador: Departamento de la Defensa de EE.UU.
    ''' Método: Proceso de Borrado USAF SP-5020
    ''' </remarks>
    Public Sub US_Air_Force_5020(ByVal Ruta As String)
        ' Three fixed passes of &H00, &HFF and &HAA, each written over the whole file before the
        ' next starts, then deletion. A stop during any pass leaves the earlier passes on disk and
        ' the file undeleted. Contador carries over from pass to pass, so the three passes
        ' together take it from 1 to about 100.
        Try
            ReDim ByteArray(Archivo.Length - 1)
            Dim Contador As Byte = 1
            RaiseEvent Proceso(0)
            Application.DoEvents()
            ' X is the pass number, and Select Case picks the fill byte for that pass. Each branch
            ' repeats the same loop, so any change to the pause, stop or progress logic must be
            ' made in every branch.
            For X As Long = 1 To 3
                Select Case X
                    Case 1

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 0
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            ' The step is Length / (100 / 3 * X), smaller in each later pass,
                            ' while Contador keeps rising. For 600 bytes, pass 1 steps by 18 and
                            ' ends with Contador at 34, pass 2 steps by 9 and ends at 67, and pass
                            ' 3 steps by 6 and ends at 100.
                            If CInt(I) = CInt(Archivo.Length / (100 / 3 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        ' Each pass is flushed before the next fill begins, so the three patterns
                        ' reach the disk one after another.
                        EscribeBuffer(Ruta, ByteArray)
                        ' A new zeroed array replaces the one just written, and the next branch
                        ' then overwrites every element of it.
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 2

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 255
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 3 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 3

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 170
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 3 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                End Select
            Next
            ByteArray = Nothing
            My.Computer.FileSystem.DeleteFile(Ruta)
            RaiseEvent Fin()
            Application.DoEvents()
        Catch ex As Exception
            RaiseEvent ErrorProceso()
            Exit Sub
        End Try
        If Parar Then
            RaiseEvent Cancelado()
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' 3 pasadas: 1 rellena el archivo con '0'(cero), el 2° con '255' y el 3° con '0', '255' o un carácter aleatorio. Luego borra.
    ''' </summary>
    ''' <param name="Ruta">Ruta del archivo que va a ser borrado.</param>
    ''' <remarks>
    ''' 3 pasadas: 1 rellena el archivo con '0'(cero), el 2° con '255' y el 3° con '0', '255' o un carácter aleatorio. Luego borra.
    ''' Tipo: Reino Unido (Regimiento de banda estrecha de 7mo del Ejército del Rey)
    ''' Fecha: abril de 1995
    ''' Investigador: Guardia Profesional de Seguridad de Reino Unido
    ''' Método: Ingeniería Británica HMG IS5 Baaseline Standard (3 pasadas)
    ''' </remarks>
    Public Sub British_HMG_IS5_Enhanced(ByVal Ruta As String)
        ' Two fixed passes of &H00 and &HFF, then a random third pass from RandomBuffer, then
        ' deletion.
        Try
            ReDim ByteArray(Archivo.Length - 1)
            Dim Contador As Byte = 1
            RaiseEvent Proceso(0)
            Application.DoEvents()
            For X As Long = 1 To 3
                Select Case X
                    Case 1

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 0
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 3 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 2

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 255
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 3 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 3

                        ' RandomBuffer reallocates ByteArray, fills it and advances the same
                        ' Contador through ByRef, using Total 3 and this pass number. A True
                        ' result means Parar stopped the fill, and Exit Try skips the write, so
                        ' the partly random buffer never reaches the file.
                        If RandomBuffer(3, X, Contador) Then Exit Try
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                End Select
            Next
            My.Computer.FileSystem.DeleteFile(Ruta)
            RaiseEvent Fin()
            Application.DoEvents()
        Catch ex As Exception
            RaiseEvent ErrorProceso()
            Exit Sub
        End Try
        If Parar Then
            RaiseEvent Cancelado()
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' 3 pasadas: 1 rellena el archivo con '0'(cero), el 2° con '255' y el 3° con '151'. Luego borra.
    ''' </summary>
    ''' <param name="Ruta">Ruta del archivo que va a ser borrado.</param>
    ''' <remarks>
    ''' 3 pasadas: 1 rellena el archivo con '0'(cero), el 2° con '255' y el 3° con '151'. Luego borra.
    ''' Tipo: USA (Departamento de Defensa de EE.UU.)
    ''' Fecha: 1995
    ''' Investigador: Departamento de la Defensa de EE.UU.
    ''' Método: Fichas TM 5-530 Y AR 380-19
    ''' </remarks>
    Public Sub US_DOD_5220_22_M(ByVal Ruta As String)
        ' Three fixed passes of &H00, &HFF and then &H97 (151), using the same progress arithmetic
        ' as the other three-pass methods, then deletion.
        Try
            ReDim ByteArray(Archivo.Length - 1)
            Dim Contador As Byte = 1
            RaiseEvent Proceso(0)
            Application.DoEvents()
            For X As Long = 1 To 3
                Select Case X
                    Case 1

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 0
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 3 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 2

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 255
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 3 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 3

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 151
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 3 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                End Select
            Next
            My.Computer.FileSystem.DeleteFile(Ruta)
            RaiseEvent Fin()
            Application.DoEvents()
        Catch ex As Exception
            RaiseEvent ErrorProceso()
            Exit Sub
        End Try
        If Parar Then
            RaiseEvent Cancelado()
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' 3 pasadas: 1 rellena el archivo con números aleatorios, 2DA con '75' y 3ERA con '180'. Luego borra.
    ''' </summary>
    ''' <param name="Ruta">Ruta del archivo que va a ser borrado.</param>
    ''' <remarks>
    ''' 3 pasadas: 1 rellena el archivo con números aleatorios, 2DA con '75' y 3ERA con '180'. Luego borra.
    ''' Tipo: Ejército USA (Documento AR380-19 modificado)
    ''' Fecha: 1995
    ''' Investigador: Departamento de la Defensa de EE.UU.
    ''' Método: Ficha TM 5-530 y AR 380-19 (281 y 282)
    ''' </remarks>
    Public Sub US_Army_AR380_19(ByVal Ruta As String)
        ' A random first pass, then &H4B (75) and &HB4 (180), then deletion. No ReDim comes before
        ' the loop, because RandomBuffer allocates ByteArray itself; the ReDim after its write is
        ' what sizes the buffer for pass 2.
        Try
            Dim Contador As Byte = 1
            RaiseEvent Proceso(0)
            Application.DoEvents()
            For X As Long = 1 To 3
                Select Case X
                    Case 1

                        If RandomBuffer(3, X, Contador) Then Exit Try
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 2

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 75
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            ' RandomBuffer ran pass 1 with the same Total and pass number, so
                            ' Contador arrives here near 34 and this pass continues from that
                            ' value at half the first pass's step.
                            If CInt(I) = CInt(Archivo.Length / (100 / 3 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 3

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 180
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 3 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                End Select
            Next
            ByteArray = Nothing
            My.Computer.FileSystem.DeleteFile(Ruta)
            RaiseEvent Fin()
            Application.DoEvents()
        Catch ex As Exception
            RaiseEvent ErrorProceso()
            Exit Sub
        End Try
        If Parar Then
            RaiseEvent Cancelado()
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' 7 pasadas: 1 rellena el archivo con '0'(cero), 2DA con '255', 3ERA con '0', 4TA con '255', 5TA con '0', 6TA con '255' y 7MA con '170'. Luego borra.
    ''' </summary>
    ''' <param name="Ruta">Ruta del archivo que va a ser borrado.</param>
    ''' <remarks>
    ''' 7 pasadas: 1 rellena el archivo con '0'(cero), 2DA con '255', 3ERA con '0', 4TA con '255', 5TA con '0', 6TA con '255' y 7MA con '170'. Luego borra.
    ''' Tipo: Alemania (Instrucciones de seguridad del gobierno)
    ''' Fecha: 1995
    ''' Investigador: Gobierno alemán
    ''' Método: Instrucciones de seguridad 1975 a unidades VSITR.
    ''' </remarks>
    Public Sub German_VSITR(ByVal Ruta As String)
        ' Seven passes in which &H00 and &HFF alternate three times, followed by &HAA, each
        ' flushed in turn, then deletion.
        Try
            ReDim ByteArray(Archivo.Length - 1)
            Dim Contador As Byte = 1
            RaiseEvent Proceso(0)
            Application.DoEvents()
            ' Passes 1, 3 and 5 and passes 2, 4 and 6 differ only in their fill byte, so the
            ' branches are kept identical apart from that byte.
            For X As Long = 1 To 7
                Select Case X
                    Case 1

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 0
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            ' Seven-pass version of the shared step, Length / (100 / 7 * X). For
                            ' 700 bytes, pass 1 steps by 49 and ends with Contador at 15, pass 2
                            ' steps by 24.5 and ends at 29, and pass 7 steps by 7 and ends at 100.
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 2

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 255
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 3

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 0
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 4

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 255
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 5

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 0
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 6

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 255
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 7

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 170
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                End Select
            Next
            ByteArray = Nothing
            My.Computer.FileSystem.DeleteFile(Ruta)
            RaiseEvent Fin()
            Application.DoEvents()
        Catch ex As Exception
            RaiseEvent ErrorProceso()
            Exit Sub
        End Try
        If Parar Then
            RaiseEvent Cancelado()
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' 7 pasadas: 1 rellena el archivo con '0'(cero), 2DA con '255', 3ERA con '0', 4TA con '255', 5TA con '0', 6TA con '255' y 7MA con números aleatorios. Luego borra.
    ''' </summary>
    ''' <param name="Ruta">Ruta del archivo que va a ser borrado.</param>
    ''' <remarks>
    ''' 7 pasadas: 1 rellena el archivo con '0'(cero), 2DA con '255', 3ERA con '0', 4TA con '255', 5TA con '0', 6TA con '255' y 7MA con números aleatorios. Luego borra.
    ''' Tipo: Canadá (Real Polícia Montada do Canadá)
    ''' Fecha: 1980
    ''' Investigador: Gobierno do Canadá
    ''' Método: Grupo da Decreto 1 y 2
    ''' </remarks>
    Public Sub Canadian_RCMP_TSSIT_OPS_II(ByVal Ruta As String)
        ' Six passes alternating &H00 and &HFF, followed by one random pass from RandomBuffer,
        ' then deletion.
        Try
            ReDim ByteArray(Archivo.Length - 1)
            Dim Contador As Byte = 1
            RaiseEvent Proceso(0)
            Application.DoEvents()
            For X As Long = 1 To 7
                Select Case X
                    Case 1

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 0
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 2

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 255
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 3

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 0
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 4

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 255
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 5

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 0
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 6

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 255
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 7

                        ' Total and pass number are given as the literals 7 and 7; X is 7 in this
                        ' branch, so the step is the same as the inline formula would give for
                        ' pass 7.
                        If RandomBuffer(7, 7, Contador) Then Exit Try
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                End Select
            Next
            My.Computer.FileSystem.DeleteFile(Ruta)
            RaiseEvent Fin()
            Application.DoEvents()
        Catch ex As Exception
            RaiseEvent ErrorProceso()
            Exit Sub
        End Try
        If Parar Then
            RaiseEvent Cancelado()
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' 7 pasadas: 1 rellena el archivo con '211', 2DA con '44', 3ERA y 4TA con números aleatorios, 5TA con '149', 6TA con '106' y 7MA con números aleatorios. Luego borra.
    ''' </summary>
    ''' <param name="Ruta">Ruta del archivo que va a ser borrado.</param>
    ''' <remarks>
    ''' 7 pasadas: 1 rellena el archivo con '211', 2DA con '44', 3ERA y 4TA con números aleatorios, 5TA con '149', 6TA con '106' y 7MA con números aleatorios. Luego borra.
    ''' Tipo: Estados Unidos de América (Departamento de Defensa de Estados Unidos)
    ''' Fecha: 1995
    ''' Investigador: Departamento de Defensa de Estados Unidos
    ''' Método: Ficha DOD 5220.22.m, Estado Seguridad Informes.
    ''' </remarks>
    Public Sub USDOD_5220_22_M_E_C_E(ByVal Ruta As String)
        ' Seven passes: &HD3 (211), &H2C (44), two random, &H95 (149), &H6A (106) and a last
        ' random pass, then deletion. Random and fixed passes share Contador, so progress runs on
        ' without a jump across the mix.
        Try
            ReDim ByteArray(Archivo.Length - 1)
            Dim Contador As Byte = 1
            RaiseEvent Proceso(0)
            Application.DoEvents()
            For X As Long = 1 To 7
                Select Case X
                    Case 1

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 211
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 2

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 44
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 3

                        ' Passes 3 and 4 are separate RandomBuffer calls, so each writes its own
                        ' new random bytes rather than repeating one buffer.
                        If RandomBuffer(7, X, Contador) Then Exit Try
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 4

                        If RandomBuffer(7, X, Contador) Then Exit Try
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 5

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 149
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 6

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 106
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 7

                        If RandomBuffer(7, X, Contador) Then Exit Try
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                End Select
            Next
            Contador = 0
            ByteArray = Nothing
            My.Computer.FileSystem.DeleteFile(Ruta)
            RaiseEvent Fin()
            Application.DoEvents()
        Catch ex As Exception
            RaiseEvent ErrorProceso()
            Exit Sub
        End Try
        If Parar Then
            RaiseEvent Cancelado()
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' 7 pasadas: 1 rellena el archivo con '0'(cero), 2DA con '255' y de la 3ERA a la 7MA con números aleatorios. Luego borra.
    ''' </summary>
    ''' <param name="Ruta">Ruta del archivo que va a ser borrado.</param>
    ''' <remarks>
    ''' Pasos: 7
    ''' Referencia: Wikipedia
    ''' </remarks>
    Public Sub Bruce_Schneier(ByVal Ruta As String)
        ' &H00, then &HFF, then five random passes, each a separate RandomBuffer call carrying its
        ' own pass number, then deletion.
        Try
            ReDim ByteArray(Archivo.Length - 1)
            Dim Contador As Byte = 1
            RaiseEvent Proceso(0)
            Application.DoEvents()
            For X As Long = 1 To 7
                Select Case X
                    Case 1

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 0
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 2

                        For I As Long = 0 To Archivo.Length - 1
                            ByteArray(I) = 255
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 7 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 3

                        If RandomBuffer(7, X, Contador) Then Exit Try
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 4

                        If RandomBuffer(7, X, Contador) Then Exit Try
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 5

                        If RandomBuffer(7, X, Contador) Then Exit Try
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 6

                        If RandomBuffer(7, X, Contador) Then Exit Try
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case 7

                        If RandomBuffer(7, X, Contador) Then Exit Try
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                End Select
            Next
            Contador = 0
            ByteArray = Nothing
            My.Computer.FileSystem.DeleteFile(Ruta)
            RaiseEvent Fin()
            Application.DoEvents()
        Catch ex As Exception
            RaiseEvent ErrorProceso()
            Exit Sub
        End Try
        If Parar Then
            RaiseEvent Cancelado()
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' 10 pasadas: 1 con números aleatorios, 2DA con '85', 3ERA con '170', de la 4TA a la 6TA con patrones, 7MA con '75', 8VA con '180', 9NA con '0' y 10MA con '255'. Luego borra.
    ''' </summary>
    ''' <param name="Ruta">Ruta del archivo que va a ser borrado.</param>
    ''' <remarks>
    ''' Pasos: 10
    ''' Referencia: Gutmann
    ''' </remarks>
    Public Sub Peter_Gutmann_Lite(ByVal Ruta As String)
        Dim Patrón As Byte = 1
        Dim Contador As Byte = 1
        Dim X As Long
        Try
            RaiseEvent Proceso(0)
            Application.DoEvents()
            ' Ten passes: random, &H55, &HAA, three rotations of &H92, &H49 and &H24, then &H4B,
            ' &HB4, &H00 and &HFF, and then deletion.
            For I As Integer = 1 To 10
                Select Case I
                    Case Is = 1

                        ' ByteArray has not been allocated yet and RandomBuffer allocates it. With
                        ' Total 10 and pass 1 the step is Length / 10, so for 1000 bytes Contador
                        ' ends pass 1 at 10.
                        If RandomBuffer(10, 1, Contador) Then Exit Try
                        EscribeBuffer(Ruta, ByteArray)
                        ' This ReDim allocates the buffer that the fixed passes after it fill.
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 2

                        For X = 0 To Archivo.Length - 1
                            ByteArray(X) = &H55
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            ' Length / (10 * I) equals the RandomBuffer step Length / (100 / 10 *
                            ' I), so fixed and random passes share one progress scale. For 1000
                            ' bytes, pass 2 steps by 50 and takes Contador from 10 to 20, and pass
                            ' 10 steps by 10 and takes it up to 100.
                            If CInt(X) = CInt((Archivo.Length / (10 * I)) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        X = 0
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 3

                        For X = 0 To Archivo.Length - 1
                            ByteArray(X) = &HAA
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(X) = CInt((Archivo.Length / (10 * I)) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        X = 0
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 4

                        For X = 0 To Archivo.Length - 1
                            ' The rotation follows the byte index: byte 0 gets &H92, byte 1 &H49,
                            ' byte 2 &H24, and byte 3 &H92 again.
                            Select Case Patrón
                                Case Is = 1
                                    ByteArray(X) = &H92
                                    Patrón = 2
                                Case Is = 2
                                    ByteArray(X) = &H49
                                    Patrón = 3
                                Case Is = 3
                                    ByteArray(X) = &H24
                                    Patrón = 1
                            End Select
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(X) = CInt((Archivo.Length / (10 * I)) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        X = 0
                        ' Set back to 1 so that pass 5 starts at its own first case. Passes 4, 5
                        ' and 6 use the same three bytes, each shifted one place, so byte 0 reads
                        ' &H92, &H49 and &H24 across the three passes.
                        Patrón = 1
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 5

                        For X = 0 To Archivo.Length - 1
                            Select Case Patrón
                                Case Is = 1
                                    ByteArray(X) = &H49
                                    Patrón = 2
                                Case Is = 2
                                    ByteArray(X) = &H24
                                    Patrón = 3
                                Case Is = 3
                                    ByteArray(X) = &H92
                                    Patrón = 1
                            End Select
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(X) = CInt((Archivo.Length / (10 * I)) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        X = 0
                        Patrón = 1
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 6

                        For X = 0 To Archivo.Length - 1
                            Select Case Patrón
                                Case Is = 1
                                    ByteArray(X) = &H24
                                    Patrón = 2
                                Case Is = 2
                                    ByteArray(X) = &H92
                                    Patrón = 3
                                Case Is = 3
                                    ByteArray(X) = &H49
                                    Patrón = 1
                            End Select
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(X) = CInt((Archivo.Length / (10 * I)) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        X = 0
                        Patrón = 1
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 7

                        For X = 0 To Archivo.Length - 1
                            ByteArray(X) = &H4B
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(X) = CInt((Archivo.Length / (10 * I)) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        X = 0
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 8

                        For X = 0 To Archivo.Length - 1
                            ByteArray(X) = &HB4
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(X) = CInt((Archivo.Length / (10 * I)) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        X = 0
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 9

                        For X = 0 To Archivo.Length - 1
                            ByteArray(X) = &H0
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(X) = CInt((Archivo.Length / (10 * I)) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        X = 0
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 10

                        For X = 0 To Archivo.Length - 1
                            ByteArray(X) = &HFF
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(X) = CInt((Archivo.Length / (10 * I)) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        X = 0
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                End Select
            Next
            ByteArray = Nothing
            My.Computer.FileSystem.DeleteFile(Ruta)
            ' Here DoEvents runs before Fin, the reverse of the other methods, so pending UI
            ' messages are handled before the Fin handlers run.
            Application.DoEvents()
            RaiseEvent Fin()
        Catch ex As Exception
            RaiseEvent ErrorProceso()
            Exit Sub
        End Try
        If Parar Then
            RaiseEvent Cancelado()
            Application.DoEvents()
        End If
    End Sub

    ''' <summary>
    ''' 35 pasadas: 4 números aleatorios, 27 con patrones, 4 números aleatorios. Luego borra.
    ''' </summary>
    ''' <param name="Ruta">Ruta del archivo que va a ser borrado.</param>
    ''' <remarks>
    ''' Investigador: Dr. Peter Gutmann de la Universidad de Auckland, Nueva Zelanda
    ''' Pasos: 35
    ''' </remarks>
    Public Sub Gutmann(ByVal Ruta As String)
        ' Thirty-five passes. Four random passes come first, then &H55 and &HAA, then three
        ' rotations of &H92, &H49 and &H24 that are saved for reuse. Sixteen single bytes from
        ' &H00 to &HFF follow, then the three saved rotations again, three rotations of &H6D, &HB6
        ' and &HDB, and four final random passes, before the deletion.
        Try
            Dim Contador As Byte = 1
            Dim Relleno As Byte = 0
            Dim Patrón As Byte = 1
            ' Pasada7, Pasada8 and Pasada9 are locals of this call; if a stop or an error ends the
            ' run, they are released with it.
            Dim Pasada7 As Byte()
            Dim Pasada8 As Byte()
            Dim Pasada9 As Byte()
            Dim I As Long
            RaiseEvent Proceso(0)
            Application.DoEvents()
            ' X is the pass number and I the byte index. Contador is the progress counter, Relleno
            ' the single-byte pattern of passes 10 to 25, and Patrón the position in the three-byte
            ' rotations.
            For X As Byte = 1 To 35
                Select Case X
                    Case Is = 1, 2, 3, 4
                        ' ByteArray is not allocated before pass 1; RandomBuffer allocates it, and
                        ' Contador starts counting here.
                        If RandomBuffer(35, X, Contador) Then Exit Try
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)
                    Case Is = 5

                        For I = 0 To Archivo.Length - 1
                            ByteArray(I) = &H55
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            ' With 35 passes the step for pass X is Length / (100 / 35 * X). For
                            ' a 3500-byte file that is 1225 bytes in pass 1 and 35 bytes in pass
                            ' 35. Contador is shared with the RandomBuffer passes, which advance it
                            ' the same way.
                            If CInt(I) = CInt(Archivo.Length / (100 / 35 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        I = 0
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 6

                        For I = 0 To Archivo.Length - 1
                            ByteArray(I) = &HAA
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 35 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        I = 0
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 7

                        For I = 0 To Archivo.Length - 1
                            Select Case Patrón
                                Case Is = 1
                                    ByteArray(I) = &H92
                                    Patrón = 2
                                Case Is = 2
                                    ByteArray(I) = &H49
                                    Patrón = 3
                                Case Is = 3
                                    ByteArray(I) = &H24
                                    Patrón = 1
                            End Select
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 35 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        I = 0
                        ' Patrón goes back to 1 so the next three-byte pass starts at its own first
                        ' case. Passes 7, 8 and 9 rotate the same three bytes one step apart. Byte
                        ' 0 is &H92, &H49 and &H24 in turn, and byte 1 is &H49, &H24 and &H92.
                        Patrón = 1
                        ' Passes 26, 27 and 28 write Pasada7, Pasada8 and Pasada9 back unchanged.
                        ' The three-byte pattern of this pass is copied here before ByteArray is
                        ' replaced by a new array below.
                        ReDim Pasada7(0 To ByteArray.Length - 1)
                        ByteArray.CopyTo(Pasada7, 0)
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 8

                        For I = 0 To Archivo.Length - 1
                            Select Case Patrón
                                Case Is = 1
                                    ByteArray(I) = &H49
                                    Patrón = 2
                                Case Is = 2
                                    ByteArray(I) = &H24
                                    Patrón = 3
                                Case Is = 3
                                    ByteArray(I) = &H92
                                    Patrón = 1
                            End Select
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 35 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        I = 0
                        Patrón = 1
                        ReDim Pasada8(0 To ByteArray.Length - 1)
                        ByteArray.CopyTo(Pasada8, 0)
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 9

                        For I = 0 To Archivo.Length - 1
                            Select Case Patrón
                                Case Is = 1
                                    ByteArray(I) = &H24
                                    Patrón = 2
                                Case Is = 2
                                    ByteArray(I) = &H92
                                    Patrón = 3
                                Case Is = 3
                                    ByteArray(I) = &H49
                                    Patrón = 1
                            End Select
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 35 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        I = 0
                        Patrón = 1
                        ReDim Pasada9(0 To ByteArray.Length - 1)
                        ByteArray.CopyTo(Pasada9, 0)
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 10

                        For I = 0 To Archivo.Length - 1
                            ' Relleno has not been incremented yet on pass 10, so this pass writes
                            ' zeros.
                            ByteArray(I) = Relleno
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 35 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        I = 0
                        Application.DoEvents()
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)
                        ' An extra report between passes. 100 / 35 * 10 is about 28.57, which
                        ' CType rounds to 29.
                        RaiseEvent Proceso(CType(100 / 35 * X, Byte))

                    Case Is = 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24

                        ' Relleno is 0 on pass 10 and grows by &H11 on each later pass: &H11 on pass
                        ' 11, &H22 on pass 12, and so on up to &HFF on pass 25. Passes 10 to 25
                        ' therefore write the sixteen single bytes &H00, &H11, ... &HFF, one per
                        ' pass.
                        Relleno += &H11
                        For I = 0 To Archivo.Length - 1
                            ByteArray(I) = Relleno
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 35 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        I = 0
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 25

                        ' Pass 25 repeats the step used by passes 11 to 24 but has its own case,
                        ' so the reset of Relleno can follow its write.
                        Relleno += &H11
                        For I = 0 To Archivo.Length - 1
                            ByteArray(I) = Relleno
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 35 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        I = 0
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)
                        ' Relleno is &HFF at this point, and one more addition of &H11 would not
                        ' fit in a Byte. Any pass added after 25 that adds to Relleno relies on this
                        ' reset to 0.
                        Relleno = 0

                    Case Is = 26

                        ' Passes 26 to 28 write a saved buffer with no fill loop. Progress is
                        ' raised once per pass with a fixed value, and Contador does not change.
                        RaiseEvent Proceso(&H4A)
                        ' Pasada7 was filled in pass 7 with the length of Archivo, so this write
                        ' covers the file exactly as pass 7 did.
                        EscribeBuffer(Ruta, Pasada7)
                        ' Keeps ByteArray sized for the next fill loop, even though passes 26 to
                        ' 28 do not touch it.
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 27

                        RaiseEvent Proceso(&H4D)
                        EscribeBuffer(Ruta, Pasada8)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 28

                        RaiseEvent Proceso(&H50)
                        EscribeBuffer(Ruta, Pasada9)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 29

                        ' Passes 26 to 28 left Contador where pass 25 put it. It is set here before
                        ' counting resumes for pass 29.
                        Contador = 80
                        For I = 0 To Archivo.Length - 1
                            Select Case Patrón
                                Case Is = 1
                                    ByteArray(I) = &H6D
                                    Patrón = 2
                                Case Is = 2
                                    ByteArray(I) = &HB6
                                    Patrón = 3
                                Case Is = 3
                                    ByteArray(I) = &HDB
                                    Patrón = 1
                            End Select
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 35 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        I = 0
                        ' Patrón goes back to 1 for the next pass. Passes 29, 30 and 31 rotate
                        ' &H6D, &HB6 and &HDB one step apart, so byte 0 is &H6D, &HB6 and &HDB in
                        ' turn.
                        Patrón = 1
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 30

                        For I = 0 To Archivo.Length - 1
                            Select Case Patrón
                                Case Is = 1
                                    ByteArray(I) = &HB6
                                    Patrón = 2
                                Case Is = 2
                                    ByteArray(I) = &HDB
                                    Patrón = 3
                                Case Is = 3
                                    ByteArray(I) = &H6D
                                    Patrón = 1
                            End Select
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 35 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        I = 0
                        Patrón = 1
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 31

                        For I = 0 To Archivo.Length - 1
                            Select Case Patrón
                                Case Is = 1
                                    ByteArray(I) = &HDB
                                    Patrón = 2
                                Case Is = 2
                                    ByteArray(I) = &H6D
                                    Patrón = 3
                                Case Is = 3
                                    ByteArray(I) = &HB6
                                    Patrón = 1
                            End Select
                            While Pausa
                                Application.DoEvents()
                            End While
                            If Parar Then Exit Try
                            If CInt(I) = CInt(Archivo.Length / (100 / 35 * X) * Contador) Then
                                Contador = Contador + 1
                                RaiseEvent Proceso(Contador)
                                Application.DoEvents()
                            End If
                        Next
                        I = 0
                        Patrón = 1
                        EscribeBuffer(Ruta, ByteArray)
                        ReDim ByteArray(Archivo.Length - 1)

                    Case Is = 32, 33, 34, 35
                        ' No ReDim follows, because RandomBuffer allocates a new array at the
                        ' start of each call, and after pass 35 the buffer is released below.
                        If RandomBuffer(35, X, Contador) Then Exit Try
                        EscribeBuffer(Ruta, ByteArray)

                End Select
            Next
            Contador = 0
            ByteArray = Nothing
            ' Releases the three saved rotation buffers, together with ByteArray, before the file
            ' is deleted.
            Pasada7 = Nothing
            Pasada8 = Nothing
            Pasada9 = Nothing
            My.Computer.FileSystem.DeleteFile(Ruta)
            Application.DoEvents()
            RaiseEvent Fin()
        Catch ex As Exception
            RaiseEvent ErrorProceso()
            Exit Sub
        End Try
        If Parar Then
            RaiseEvent Cancelado()
            Application.DoEvents()
        End If
    End Sub

#End Region

#Region "Funciones"

    ''' <summary>
    ''' Overwrites the file from offset 0 with all of Buffer, pushes it to the device and closes the
    ''' handle, so each pass is complete on disk before the next begins. The file must exist, since
    ''' FileMode.Open does not create it; a missing file throws into the caller's Catch.
    ''' </summary>
    Private Sub EscribeBuffer(ByVal Ruta As String, ByVal Buffer As Byte())
        ' Resets the attributes to Normal first, so that the write-access open below is not
        ' refused for a read-only file.
        FileSystem.SetAttr(Ruta, FileAttribute.Normal)
        ' FileShare.None holds the file exclusively during the pass. If another process has the
        ' file open this throws, and the caller reports ErrorProceso.
        Escribe = New FileStream(Ruta, FileMode.Open, FileAccess.Write, FileShare.None)
        Escribe.Seek(0, SeekOrigin.Begin)
        ' Open does not truncate, so any bytes beyond Buffer.Length keep their old values. The
        ' pass methods size Buffer from Archivo.Length so that it covers the file as it was when
        ' that length was read.
        Escribe.Write(Buffer, 0, Buffer.Length)
        ' Flush(True) flushes both the stream's own buffer and the operating system's file buffers
        ' to the device.
        Escribe.Flush(True)
        ' Closing here releases the exclusive handle, which both the next pass's open and the
        ' final DeleteFile need.
        Escribe.Close()
    End Sub

    ''' <summary>
    ''' Fills ByteArray with a new random buffer the size of Archivo, replacing whatever array was
    ''' there, so callers need no ReDim before calling it. Contador is the caller's progress counter
    ''' and is passed ByRef so it keeps counting across passes. Returns True when Parar stopped the
    ''' fill; the buffer is then only partly random, and callers leave without writing it.
    ''' </summary>
    Private Function RandomBuffer(ByVal Total As Integer, ByVal Current As Integer, ByRef Contador As Byte) As Boolean
        ReDim ByteArray(Archivo.Length - 1)
        For I As Long = 0 To Archivo.Length - 1
            ByteArray(I) = RandomByte()
            While Pausa
                Application.DoEvents()
            End While
            ' Pause and stop are polled per byte here as well, so random passes respond as quickly
            ' as the inline fixed passes.
            If Parar Then Exit For
            ' Progress checkpoint for pass Current of Total. The step shrinks from pass to pass
            ' while Contador is carried over, so each pass moves Contador through its own share of
            ' 100. For a 900-byte file and 3 passes: pass 1 steps by 27 and takes Contador from 1 to
            ' 34. Pass 2 steps by 13.5 and takes it from 34 to 67. Pass 3 steps by 9 and takes it
            ' from 67 to 100.
            If CInt(I) = CInt((Archivo.Length / (100 / Total * Current)) * Contador) Then
                Contador = Contador + 1
                RaiseEvent Proceso(Contador)
                Application.DoEvents()
            End If
        Next
        If Parar Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Builds a ten-letter string of uppercase A to Z, each letter drawn separately from the
    ''' character codes 65 to 90 inclusive.
    ''' </summary>
    Private Function RandomName() As String
        Dim Temporal As New StringBuilder()
        For I As Integer = 1 To 10
            Temporal.Append(Chr(RandomByte(65, 90)))
        Next
        Return Temporal.ToString
    End Function

    ''' <summary>
    ''' Builds a three-character string of digits 0 to 9, drawn separately from the character codes
    ''' 48 to 57 inclusive.
    ''' </summary>
    Private Function RandomExtension() As String
        Dim Temporal As New StringBuilder()
        For I As Integer = 1 To 3
            Temporal.Append(Chr(RandomByte(48, 57)))
        Next
        Return Temporal.ToString
    End Function

    ''' <summary>
    ''' Random.Next excludes its upper bound, so Maximo + 1 makes Maximo itself reachable, and the
    ''' defaults 0 and 255 cover every byte value. Adding the Integer literal 1 widens the sum to
    ''' Integer, so Maximo 255 gives 256 without a Byte overflow, and the result fits back into
    ''' Byte. A Minimo greater than Maximo + 1 makes Next throw.
    ''' </summary>
    Private Function RandomByte(Optional ByVal Minimo As Byte = 0, Optional ByVal Maximo As Byte = 255) As Byte
        Return Aleatorio.Next(Minimo, Maximo + 1)
    End Function

#End Region

End Class
