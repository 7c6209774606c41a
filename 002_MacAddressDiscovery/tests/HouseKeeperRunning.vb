''' <summary>
''' The MAC Scanner opens only while PC House Keeper 2012 runs, so the tests of its window run the
''' real one, built beside them, in a working folder of its own. Mono names a process after the
''' runtime's file, so, as in the README's start command, it runs through a copy of the runtime
''' named after the program.
''' </summary>
Public Class HouseKeeperRunning
    Implements IDisposable

    Private ReadOnly Folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "HouseKeeperRunning-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly HouseKeeper As Process

    Public Sub New()
        IO.Directory.CreateDirectory(Folder)
        For Each LastRun As String In IO.Directory.GetFiles(Environment.CurrentDirectory, "*Cleaner.txt").Append("SecureEraser.txt")
            IO.File.Copy(LastRun, IO.Path.Combine(Folder, IO.Path.GetFileName(LastRun)))
        Next
        IO.File.WriteAllText(IO.Path.Combine(Folder, "checkpcupd.exe"), "#!/bin/sh" & vbLf)
        Dim Runtime As String = IO.Path.Combine(Folder, "PC House Keeper 2012")
        IO.File.Copy(Process.GetCurrentProcess().MainModule.FileName, Runtime)
        Shell("chmod +x """ & Runtime & """ """ & IO.Path.Combine(Folder, "checkpcupd.exe") & """", AppWinStyle.Hide, True)
        Dim Start As New ProcessStartInfo(Runtime, """" & IO.Path.GetFullPath("PC House Keeper 2012.exe") & """")
        Start.UseShellExecute = False
        Start.WorkingDirectory = Folder
        Start.EnvironmentVariables("SystemDrive") = "/"
        HouseKeeper = Process.Start(Start)
        WaitFor(Function() Process.GetProcessesByName("PC House Keeper 2012").Length > 0)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        HouseKeeper.Kill()
        HouseKeeper.WaitForExit()
        IO.Directory.Delete(Folder, True)
    End Sub
End Class
