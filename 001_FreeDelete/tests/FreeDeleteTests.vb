''' <summary>
''' Pausa and Parar are Shared, so these tests stay in one class: xunit runs a class's tests one at
''' a time. Each wipe pumps Windows Forms messages, so the tests need an X display.
''' </summary>
Public Class FreeDeleteTests
    Implements IDisposable

    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "FreeDeleteTests-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Path As String = IO.Path.Combine(Folder, "target.bin")
    Private ReadOnly Events As New List(Of String)

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Free_Delete.FreeDelete.Pausa = False
        Free_Delete.FreeDelete.Parar = False
        IO.Directory.Delete(Folder, True)
    End Sub

    ''' <summary>
    ''' Writes Size bytes of &amp;H5A to Path and gives the file a second name, through which its
    ''' last contents can still be read after the wipe has deleted Path.
    ''' </summary>
    Private Function NewFile(ByVal Size As Integer) As String
        IO.File.WriteAllBytes(Path, Enumerable.Repeat(CByte(&H5A), Size).ToArray())
        Dim Link As String = Path & ".link"
        Using Ln As Process = Process.Start("ln", """" & Path & """ """ & Link & """")
            Ln.WaitForExit()
        End Using
        Return Link
    End Function

    Private Function Watched() As Free_Delete.FreeDelete
        Dim Wipe As New Free_Delete.FreeDelete(Path)
        AddHandler Wipe.Proceso, Sub(Current) Events.Add("Proceso " & Current)
        AddHandler Wipe.Fin, Sub() Events.Add("Fin")
        AddHandler Wipe.Cancelado, Sub() Events.Add("Cancelado")
        AddHandler Wipe.ErrorProceso, Sub() Events.Add("ErrorProceso")
        Return Wipe
    End Function

    <Fact>
    Public Sub AWipeDeletesTheFileRaisingProcesoFromZeroUpwardsThenFin()
        NewFile(1000)
        Watched().Simple(Path)
        Assert.False(IO.File.Exists(Path))
        Assert.Equal("Fin", Events.Last())
        Dim Values As List(Of Integer) = Events.Take(Events.Count - 1).Select(Function(E) CInt(E.Substring(8))).ToList()
        Assert.Equal(0, Values.First())
        Assert.Equal(100, Values.Last())
        Assert.Equal(Values.OrderBy(Function(V) V), Values)
    End Sub

    ''' <summary>
    ''' Expected is the byte that the standard's last pass writes everywhere, or -1 where that pass
    ''' writes random bytes.
    ''' </summary>
    <Theory>
    <InlineData("Simple", 255)>
    <InlineData("British_HMG_IS5_Base_Line", 0)>
    <InlineData("Russian_GOST_P50739", -1)>
    <InlineData("US_Air_Force_5020", 170)>
    <InlineData("British_HMG_IS5_Enhanced", -1)>
    <InlineData("US_DOD_5220_22_M", 151)>
    <InlineData("US_Army_AR380_19", 180)>
    <InlineData("German_VSITR", 170)>
    <InlineData("Canadian_RCMP_TSSIT_OPS_II", -1)>
    <InlineData("USDOD_5220_22_M_E_C_E", -1)>
    <InlineData("Bruce_Schneier", -1)>
    <InlineData("Peter_Gutmann_Lite", 255)>
    <InlineData("Gutmann", -1)>
    Public Sub EachStandardLeavesItsLastPassInTheFile(ByVal Standard As String, ByVal Expected As Integer)
        Dim Link As String = NewFile(4096)
        CallByName(Watched(), Standard, CallType.Method, Path)
        Assert.Equal("Fin", Events.Last())
        Assert.False(IO.File.Exists(Path))
        Dim Left As Byte() = IO.File.ReadAllBytes(Link)
        Assert.Equal(4096, Left.Length)
        If Expected >= 0 Then
            Assert.All(Left, Sub(B) Assert.Equal(CByte(Expected), B))
        Else
            Assert.True(Left.Distinct().Count() > 100, "the last pass is not random")
        End If
    End Sub

    <Fact>
    Public Sub PararDuringAWipeRaisesCanceladoNotFinAndKeepsTheFile()
        NewFile(1000)
        Dim Wipe As Free_Delete.FreeDelete = Watched()
        AddHandler Wipe.Proceso, Sub(Current) Free_Delete.FreeDelete.Parar = Current >= 50
        Wipe.German_VSITR(Path)
        Assert.Equal("Cancelado", Events.Last())
        Assert.DoesNotContain("Fin", Events)
        Assert.True(IO.File.Exists(Path))
    End Sub

    ''' <summary>
    ''' A stop clicked on the form reaches the wipe as a queued message; this one is queued at the
    ''' fill's first checkpoint, and the wipe must handle it before the pass is written.
    ''' </summary>
    <Fact>
    Public Sub AStopQueuedOnTheFormDuringTheFillCancelsTheWipe()
        NewFile(1000)
        Using Window As New Windows.Forms.Form()
            Dim Created As IntPtr = Window.Handle
            Dim Wipe As Free_Delete.FreeDelete = Watched()
            AddHandler Wipe.Proceso, Sub(Current) If Current = 2 Then Window.BeginInvoke(New Windows.Forms.MethodInvoker(Sub() Free_Delete.FreeDelete.Parar = True))
            Wipe.Simple(Path)
        End Using
        Assert.Equal("Cancelado", Events.Last())
        Assert.DoesNotContain("Fin", Events)
        Assert.True(IO.File.Exists(Path))
    End Sub

    <Fact>
    Public Sub AMissingFileRaisesErrorProcesoAndNothingReachesTheCaller()
        Watched().Gutmann(Path)
        Assert.Equal({"Proceso 0", "ErrorProceso"}, Events)
    End Sub

    <Fact>
    Public Sub PausaHoldsAWipeUntilItIsCleared()
        NewFile(1000)
        Dim Wipe As Free_Delete.FreeDelete = Watched()
        AddHandler Wipe.Proceso, Sub(Current) If Current = 0 Then Free_Delete.FreeDelete.Pausa = True
        Dim SeenWhilePaused As String() = Nothing
        Dim FileWhilePaused As Byte() = Nothing
        Dim Clearer As New Threading.Thread(Sub()
                                                Threading.Thread.Sleep(500)
                                                SeenWhilePaused = Events.ToArray()
                                                FileWhilePaused = IO.File.ReadAllBytes(Path)
                                                Free_Delete.FreeDelete.Pausa = False
                                            End Sub)
        Clearer.Start()
        Wipe.Simple(Path)
        Clearer.Join()
        Assert.Equal({"Proceso 0"}, SeenWhilePaused)
        Assert.All(FileWhilePaused, Sub(B) Assert.Equal(CByte(&H5A), B))
        Assert.Equal("Fin", Events.Last())
    End Sub

End Class
