''' <summary>
''' Each test opens Form1 as the program does, in a working folder of its own that holds the
''' last-run files and, under the names of the programs that Form1 starts, a script noting each
''' start in started.log. Closing Form1 would end the process (End), so a test only hides it.
''' </summary>
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Each .txt is copied from the starting working folder; with these copies the load test
    ''' expects every last-run label to read Never.
    ''' </summary>
    Private Shared ReadOnly Cleaners As String() = {"IECleaner", "CookieCleaner", "HistoryCleaner", "PaintCleaner", "UserCleaner", "AllCleaner", "RegistryCleaner", "SecureEraser"}
    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "Form1Tests-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Dispose restores this before the next test, whose constructor copies the .txt files by
    ''' relative path.
    ''' </summary>
    Private ReadOnly StartFolder As String = Environment.CurrentDirectory
    Private ReadOnly Main As Form1

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
        For Each Cleaner As String In Cleaners
            IO.File.Copy(Cleaner & ".txt", IO.Path.Combine(Folder, Cleaner & ".txt"))
        Next
        ' Each script appends its own file name to started.log in its working directory, so the
        ' log shows which of these programs Form1 started and how often.
        For Each Program As String In {"checkpcupd.exe", "IECleaner.exe", "CookieCleaner.exe", "msinfo32", "taskmgr"}
            Dim Script As String = IO.Path.Combine(Folder, Program)
            IO.File.WriteAllText(Script, "#!/bin/sh" & vbLf & "echo ""$(basename ""$0"")"" >> started.log" & vbLf)
            Process.Start("chmod", "+x """ & Script & """").WaitForExit()
        Next
        Environment.CurrentDirectory = Folder
        ' The load test reads the system disk figures from DriveInfo("/"), so SystemDrive points
        ' at the root.
        Environment.SetEnvironmentVariable("SystemDrive", "/")
        Main = New Form1
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Hiding leaves the form alive, so its timer is stopped to keep it from ticking after the
        ' folder is gone.
        Main.Timer1.Stop()
        Main.Hide()
        For Each Stats As Form2 In QuickStats()
            Stats.Close()
        Next
        Environment.CurrentDirectory = StartFolder
        IO.Directory.Delete(Folder, True)
    End Sub

    Private Shared Function QuickStats() As List(Of Form2)
        Return Application.OpenForms.OfType(Of Form2)().ToList()
    End Function

    ''' <summary>
    ''' The programs started so far, waiting a little for those still starting.
    ''' </summary>
    Private Function Started(ByVal Expected As Integer) As String()
        Dim Log As String = IO.Path.Combine(Folder, "started.log")
        ' Waits for at least Expected lines, then 300 ms more to catch a surplus start; no log
        ' gives an empty array.
        WaitFor(Function() IO.File.Exists(Log) AndAlso IO.File.ReadAllLines(Log).Length >= Expected)
        Threading.Thread.Sleep(300)
        Return If(IO.File.Exists(Log), IO.File.ReadAllLines(Log), {})
    End Function

    Private Shared Sub Click(ByVal Picture As PictureBox)
        ' OnClick is protected and PictureBox has no PerformClick, so reflection raises Click.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Picture, {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub LoadRunsTheUpdateCheckAndFillsTheSystemDiskAndLastRunLabels()
        Assert.Equal({"checkpcupd.exe"}, Started(1))
        Assert.Equal(My.Computer.Name, Main.HostName.Text)
        Assert.Equal(My.Computer.Info.OSFullName, Main.OS.Text)
        Dim Disk As New IO.DriveInfo("/")
        Assert.Equal(FormatNumber(Disk.TotalSize / 1000000, 2) & " MB", Main.HD2.Text)
        ' Green needs more than half free: exactly half gives Red.
        Assert.Equal(If(Disk.TotalFreeSpace / Disk.TotalSize > 0.5, Color.Green, Color.Red), Main.HD4.ForeColor)
        For Each Label As Label In {Main.Label15, Main.Label16, Main.Label18, Main.Label20, Main.Label22, Main.Label24, Main.Label34, Main.Label37}
            Assert.Equal("Never", Label.Text)
        Next
        Assert.True(Main.TabControl1.Visible)
        Assert.True(QuickStats().Single().Visible)
    End Sub

    <Fact>
    Public Sub ATickFillsTheMemoryLabelsAndQuickStats()
        Dim Stats As Form2 = QuickStats().Single()
        WaitFor(Function() Stats.Label2.Text <> "")
        Assert.Equal(FormatNumber(My.Computer.Info.TotalPhysicalMemory / 1000000, 2) & " MB", Main.PhysicalMemory.Text)
        Assert.Equal(Main.HD4.Text & vbCrLf & "Free", Stats.Label1.Text)
        Assert.Equal(Main.PhysicalPercent.Text & vbCrLf & "Used", Stats.Label2.Text)
        Assert.Equal(Main.VirtualPercent.Text & vbCrLf & "Used", Stats.Label3.Text)
        ' The percent text without its " %" is the used share; above 50.5 it means red on Form1,
        ' dark orange on Quick Stats and the fifth picture shown instead of the second.
        Dim Used As Boolean = CDbl(Main.PhysicalPercent.Text.Replace(" %", "")) > 50.5
        Assert.Equal(If(Used, Color.Red, Color.Green), Main.PhysicalPercent.ForeColor)
        Assert.Equal(If(Used, Color.DarkOrange, Color.PaleGreen), Stats.Label2.ForeColor)
        Assert.Equal(Not Used, Stats.PictureBox2.Visible)
        Assert.Equal(Used, Stats.PictureBox5.Visible)
    End Sub

    <Fact>
    Public Sub QuickStatsWarnsOfADiskAtAQuarterFreeOrLess()
        Dim Stats As Form2 = QuickStats().Single()
        ' HDPercentPublic is a private field of Form1; 25 puts the disk at a quarter free, and the
        ' next tick must turn Quick Stats into its warning state.
        GetType(Form1).GetField("HDPercentPublic", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Main, 25)
        WaitFor(Function() Stats.Label1.Text <> "")
        Assert.Equal(Color.DarkOrange, Stats.Label1.ForeColor)
        Assert.False(Stats.PictureBox1.Visible)
        Assert.True(Stats.PictureBox4.Visible)
        Assert.True(Stats.PictureBox7.Visible)
        Assert.Equal("Welcome! Your system has warnings! Click the rescue balloons...", Stats.Text)
    End Sub

    <Fact>
    Public Sub EachPictureButtonShowsItsScreenAlone()
        Dim Screens As TabControl() = {Main.TabControl1, Main.TabControl2, Main.TabControl3, Main.TabControl4, Main.TabControl5, Main.TabControl6}
        Dim Buttons As PictureBox() = {Main.PictureBox1, Main.PictureBox2, Main.PictureBox3, Main.PictureBox4, Main.PictureBox5, Main.PictureBox6}
        ' Ending on 0 checks that the first screen comes back after the others.
        For Each Chosen As Integer In {1, 2, 3, 4, 5, 0}
            Click(Buttons(Chosen))
            For Each Screen As TabControl In Screens
                Assert.Equal(Screen Is Screens(Chosen), Screen.Visible)
            Next
        Next
    End Sub

    <Fact>
    Public Sub ACleanerButtonStartsItsCleanerAndRecordsTheTimeOnlyInAFileThatExists()
        Started(1)
        ' With CookieCleaner.txt gone, running its cleaner must not create it again.
        IO.File.Delete("CookieCleaner.txt")
        Click(Main.PictureBox2)
        ' The second of slack covers a recorded time that keeps no fraction of a second.
        Dim Before As Date = Date.Now.AddSeconds(-1)
        Main.Button3.PerformClick()
        Main.Button4.PerformClick()
        ' OrderBy is stable and False sorts first, so checkpcupd.exe leads and the other two stay
        ' in logged order: IECleaner.exe must start before CookieCleaner.exe.
        Assert.Equal({"checkpcupd.exe", "IECleaner.exe", "CookieCleaner.exe"}, Started(3).OrderBy(Function(Name) Name <> "checkpcupd.exe"))
        Dim Recorded As Date = CDate(IO.File.ReadAllText("IECleaner.txt"))
        Assert.InRange(Recorded, Before, Date.Now)
        Assert.False(IO.File.Exists("CookieCleaner.txt"))
    End Sub

    <Fact>
    Public Sub EachSystemToolButtonStartsItsToolOnce()
        Started(1)
        Main.Button1.PerformClick()
        Main.Button2.PerformClick()
        ' Sorted by name, since the two tools may log in either order.
        Assert.Equal({"checkpcupd.exe", "msinfo32", "taskmgr"}, Started(3).OrderBy(Function(Name) Name))
    End Sub

    <Fact>
    Public Sub TheQuickStatsButtonReopensAClosedQuickStatsWindow()
        ' Single checks that Button24 opens exactly one new Quick Stats window, not a second
        ' beside a leftover one.
        QuickStats().Single().Close()
        Main.Button24.PerformClick()
        Assert.True(QuickStats().Single().Visible)
    End Sub

End Class
