' Runs the main window of a PC maintenance tool. It shows host, OS, disk and memory figures,
' starts cleaning and system tools, and keeps a second form, Form2, in step with its status.
' Form1_Load fills the fixed figures once, stores the disk free percentage in HDPercentPublic,
' reads last-run timestamps from text files and starts Timer1. Each one-second tick recomputes
' memory usage, colours Form1's labels, copies disk and memory status onto Form2 and counts failed
' checks in intWarning. Cleaner buttons start an executable and overwrite its timestamp file, and
' ShowScreen switches between six stacked TabControls chosen through the left-side picture boxes.
Imports System.Threading
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Disk free percentage as a whole number, set once in Form1_Load and read on every tick. Form2
    ''' flags the disk when it is 25 or below, while Form1's own colour uses 50 as its threshold.
    ''' </summary>
    Dim HDPercentPublic As Integer
    ''' <summary>
    ''' Grows by one for each disk or memory check that fails on a tick and is set to zero only in
    ''' Form1_Load. Once any tick has counted a warning, Form2's title keeps the warning text.
    ''' </summary>
    Dim intWarning As Integer
    Dim showWarning As Boolean

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' Drives the memory refresh. Form1_Load gives it a 1000 ms interval and starts it, and its
    ''' Tick runs on the UI thread, so it can touch controls directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents HD4 As System.Windows.Forms.Label
    Friend WithEvents HD2 As System.Windows.Forms.Label
    Friend WithEvents HD1 As System.Windows.Forms.Label
    Friend WithEvents VirtualPercent As System.Windows.Forms.Label
    Friend WithEvents VirtualUsed As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PhysicalUsed As System.Windows.Forms.Label
    Friend WithEvents PhysicalPercent As System.Windows.Forms.Label
    Friend WithEvents AvailableVirtual As System.Windows.Forms.Label
    Friend WithEvents AvailablePhysical As System.Windows.Forms.Label
    Friend WithEvents VirtualMemory As System.Windows.Forms.Label
    Friend WithEvents PhysicalMemory As System.Windows.Forms.Label
    Friend WithEvents OSVersion As System.Windows.Forms.Label
    Friend WithEvents Platform As System.Windows.Forms.Label
    Friend WithEvents OS As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HostName As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label

    ''' <summary>
    ''' Me.Cursor changes the cursor for the whole form, so leaving the picture puts the arrow back
    ''' everywhere.
    ''' </summary>
    Private Sub PictureBox5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.MouseLeave
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Shows the hand cursor while the pointer rests on the picture; the matching MouseLeave
    ''' handler puts the arrow back.
    ''' </summary>
    Private Sub PictureBox6_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseHover
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub PictureBox6_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.MouseLeave
        Me.Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' End stops the process at once, which also closes Form2 and stops Timer1 without any further
    ''' events running.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        End
    End Sub

    ''' <summary>
    ''' The order matters: the home screen and fixed figures come first, then the timer, the disk
    ''' figures, the timestamp labels, and Form2 last.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shell starts the updater minimized and returns without waiting for it. If the executable
        ' cannot be found, Shell throws and the rest of Load does not run.
        Shell("checkpcupd.exe", AppWinStyle.MinimizedFocus)
        LoadHomeScreen()

        'This segment of code initializes info about the Windows (OS) and the actual PC
        HostName.Text = My.Computer.Name
        OS.Text = My.Computer.Info.OSFullName
        Platform.Text = My.Computer.Info.OSPlatform
        OSVersion.Text = My.Computer.Info.OSVersion

        'This segment of code initializes memory info
        Timer1.Interval = 1000
        ' The first Tick arrives about one second after this, so the memory labels stay empty
        ' until then.
        Timer1.Start()

        ' This reads the system drive, which the SystemDrive setting names (C: on Windows). Sizes
        ' are divided by 1,000,000, so they are decimal megabytes: 250,059,350,016 bytes shows as
        ' 250,059.35 MB.
        Dim driveinfo As New System.IO.DriveInfo(Environment.GetEnvironmentVariable("SystemDrive"))

        ' Free space is divided by the same 1,000,000 as the total, so the divisions cancel in the
        ' percentage below. For example, 100,000 MB free of 250,000 MB gives 40.00 %.
        HD1.Text = FormatNumber(driveinfo.TotalFreeSpace / 1000000, 2) & " " & "MB"
        HD2.Text = FormatNumber(driveinfo.TotalSize / 1000000, 2) & " " & "MB"
        HD4.Text = FormatNumber(((driveinfo.TotalFreeSpace / 1000000) / (driveinfo.TotalSize / 1000000) * 100), 2) & " " & "%"

        Dim lowtester As Integer
        ' Assigning the Double to an Integer rounds to the nearest whole number, with halves going
        ' to the even one. So 50.5 becomes 50, which fails the > 50 test, and 50.6 becomes 51,
        ' which passes.
        lowtester = ((driveinfo.TotalFreeSpace / 1000000) / ((driveinfo.TotalSize / 1000000)) * 100)
        HDPercentPublic = lowtester
        ' More than half free shows green and a check mark; 50 or less shows red and a warning. In
        ' the 40 % example Form1 shows a warning, but Form2 stays green because its limit is 25.
        If lowtester > 50 Then
            HD4.ForeColor = Color.Green
            PictureBox7.Image = My.Resources.Check
        Else
            HD4.ForeColor = Color.Red
            PictureBox7.Image = My.Resources.Warning
        End If

        'This segment of code initializes data about the latest PC cleanings
        Label15.Text = System.IO.File.ReadAllText("IECleaner.txt")
        ' Each file is read from the current working directory. ReadAllText throws if a file is
        ' missing, which ends Load after the timer has started but before intWarning is set and
        ' Form2 is shown.
        Label16.Text = System.IO.File.ReadAllText("CookieCleaner.txt")
        Label18.Text = System.IO.File.ReadAllText("HistoryCleaner.txt")
        Label20.Text = System.IO.File.ReadAllText("PaintCleaner.txt")
        Label22.Text = System.IO.File.ReadAllText("UserCleaner.txt")
        Label24.Text = System.IO.File.ReadAllText("AllCleaner.txt")
        Label34.Text = System.IO.File.ReadAllText("RegistryCleaner.txt")
        Label37.Text = System.IO.File.ReadAllText("SecureEraser.txt")

        'Initialisation for the warning counter
        intWarning = 0
        showWarning = True
        ' Form2 is shown through its default instance, the same one each Tick writes to. Its
        ' labels stay blank until the first tick fills them.
        Form2.Show()
    End Sub

    ''' <summary>
    ''' Recomputes every memory figure from My.Computer.Info on each tick. It then uses the rounded
    ''' percentages to colour Form1 and to set Form2's labels, icons and title.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        'This segment of code deals with displaying memory info and warnings status
        PhysicalMemory.Text = FormatNumber(My.Computer.Info.TotalPhysicalMemory / 1000000, 2) & " " & "MB"
        VirtualMemory.Text = FormatNumber(My.Computer.Info.TotalVirtualMemory / 1000000, 2) & " " & "MB"
        AvailablePhysical.Text = FormatNumber(My.Computer.Info.AvailablePhysicalMemory / 1000000, 2) & " " & "MB"
        AvailableVirtual.Text = FormatNumber(My.Computer.Info.AvailableVirtualMemory / 1000000, 2) & " " & "MB"

        ' The totals and available amounts are unsigned 64-bit values, so the subtraction is done
        ' in ULong before the division turns it into a Double.
        PhysicalUsed.Text = FormatNumber(((My.Computer.Info.TotalPhysicalMemory - My.Computer.Info.AvailablePhysicalMemory) / 1000000), 2) & " " & "MB"
        VirtualUsed.Text = FormatNumber(((My.Computer.Info.TotalVirtualMemory - My.Computer.Info.AvailableVirtualMemory) / 1000000), 2) & " " & "MB"

        PhysicalPercent.Text = FormatNumber(((My.Computer.Info.TotalPhysicalMemory - My.Computer.Info.AvailablePhysicalMemory) / My.Computer.Info.TotalPhysicalMemory * 100), 2) & " " & "%"

        Dim lowtester As Integer
        ' The same rounding applies as for the disk. With 8,000,000,000 bytes total and
        ' 3,000,000,000 available, usage is 62.5, which rounds to 62 and, being above 50, shows
        ' red with a warning icon.
        lowtester = ((My.Computer.Info.TotalPhysicalMemory - My.Computer.Info.AvailablePhysicalMemory) / My.Computer.Info.TotalPhysicalMemory * 100)
        If lowtester > 50 Then
            PhysicalPercent.ForeColor = Color.Red
            PictureBox8.Image = My.Resources.Warning
        Else
            PhysicalPercent.ForeColor = Color.Green
            PictureBox8.Image = My.Resources.Check
        End If

        VirtualPercent.Text = FormatNumber(((My.Computer.Info.TotalVirtualMemory - My.Computer.Info.AvailableVirtualMemory) / My.Computer.Info.TotalVirtualMemory * 100), 2) & " " & "%"

        Dim lowtester2 As Integer
        lowtester2 = ((My.Computer.Info.TotalVirtualMemory - My.Computer.Info.AvailableVirtualMemory) / My.Computer.Info.TotalVirtualMemory * 100)
        ' Virtual memory only changes colour on Form1; unlike physical memory and disk, it has no
        ' icon there.
        If lowtester2 > 50 Then
            VirtualPercent.ForeColor = Color.Red
        Else
            VirtualPercent.ForeColor = Color.Green
        End If

        ' Form2's labels copy the formatted text of Form1's labels, so they show the same
        ' two-decimal figures with "Free" or "Used" on a second line.
        Form2.Label1.Text = HD4.Text & vbCrLf & "Free"
        Form2.Label2.Text = PhysicalPercent.Text & vbCrLf & "Used"
        Form2.Label3.Text = VirtualPercent.Text & vbCrLf & "Used"

        ' The disk test uses the percentage stored at load time, so this branch gives the same
        ' result on every tick until the program restarts.
        If HDPercentPublic > 25 Then
            Form2.Label1.ForeColor = Color.PaleGreen
            Form2.PictureBox1.Visible = True
            Form2.PictureBox4.Visible = False
        Else
            Form2.Label1.ForeColor = Color.DarkOrange
            Form2.PictureBox1.Visible = False
            Form2.PictureBox4.Visible = True
            ' PictureBox7, PictureBox8 and PictureBox9 on Form2 are made visible when their check
            ' fails, and the Else branches of this method do not hide them again.
            Form2.PictureBox7.Visible = True
            intWarning = intWarning + 1
        End If

        If lowtester > 50 Then
            Form2.Label2.ForeColor = Color.DarkOrange
            Form2.PictureBox2.Visible = False
            Form2.PictureBox5.Visible = True
            Form2.PictureBox8.Visible = True
            intWarning = intWarning + 1
        Else
            Form2.Label2.ForeColor = Color.PaleGreen
            Form2.PictureBox2.Visible = True
            Form2.PictureBox5.Visible = False
        End If

        If lowtester2 > 50 Then
            Form2.Label3.ForeColor = Color.DarkOrange
            Form2.PictureBox3.Visible = False
            Form2.PictureBox6.Visible = True
            Form2.PictureBox9.Visible = True
            intWarning = intWarning + 1
        Else
            Form2.Label3.ForeColor = Color.PaleGreen
            Form2.PictureBox3.Visible = True
            Form2.PictureBox6.Visible = False
        End If

        ' Only sets the warning title and never sets it back, so any warning counted earlier keeps
        ' it.
        If intWarning > 0 Then
            Form2.Text = "Welcome! Your system has warnings! Click the rescue balloons..."
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The bare names are resolved by the system when the process starts. On failure
        ' Process.Start throws, and the exception is not caught here.
        System.Diagnostics.Process.Start("msinfo32")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        System.Diagnostics.Process.Start("taskmgr")
    End Sub

    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("taskmgr")
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        System.Diagnostics.Process.Start("msinfo32")
    End Sub

    ''' <summary>
    ''' Every cleaner button follows the same pattern: start the cleaner, then stamp its text file
    ''' with the current time.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        System.Diagnostics.Process.Start("IECleaner.exe")
        Dim Path As String = "IECleaner.txt"
        ' The time is written only if the file already exists. The StreamWriter replaces the
        ' file's contents, and the matching label only shows the new time after the next
        ' Form1_Load.
        If IO.File.Exists(Path) = True Then
            Dim WriteFile As New System.IO.StreamWriter(Path)
            ' DateTime.Now is written in its default string form, which depends on the current
            ' culture, and Form1_Load shows that text as it is.
            WriteFile.Write(DateTime.Now)
            WriteFile.Close()
        End If
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        System.Diagnostics.Process.Start("CookieCleaner.exe")
        Dim Path As String = "CookieCleaner.txt"
        If IO.File.Exists(Path) = True Then
            Dim WriteFile As New System.IO.StreamWriter(Path)
            WriteFile.Write(DateTime.Now)
            WriteFile.Close()
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        System.Diagnostics.Process.Start("HistoryCleaner.exe")
        Dim Path As String = "HistoryCleaner.txt"
        If IO.File.Exists(Path) = True Then
            Dim WriteFile As New System.IO.StreamWriter(Path)
            WriteFile.Write(DateTime.Now)
            WriteFile.Close()
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        System.Diagnostics.Process.Start("PaintCleaner.exe")
        Dim Path As String = "PaintCleaner.txt"
        If IO.File.Exists(Path) = True Then
            Dim WriteFile As New System.IO.StreamWriter(Path)
            WriteFile.Write(DateTime.Now)
            WriteFile.Close()
        End If
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        System.Diagnostics.Process.Start("UserCleaner.exe")
        Dim Path As String = "UserCleaner.txt"
        If IO.File.Exists(Path) = True Then
            Dim WriteFile As New System.IO.StreamWriter(Path)
            WriteFile.Write(DateTime.Now)
            WriteFile.Close()
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        System.Diagnostics.Process.Start("AllCleaner.exe")
        Dim Path As String = "AllCleaner.txt"
        If IO.File.Exists(Path) = True Then
            Dim WriteFile As New System.IO.StreamWriter(Path)
            WriteFile.Write(DateTime.Now)
            WriteFile.Close()
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        System.Diagnostics.Process.Start("RegistryCleaner.exe")
        Dim Path As String = "RegistryCleaner.txt"
        If IO.File.Exists(Path) = True Then
            Dim WriteFile As New System.IO.StreamWriter(Path)
            WriteFile.Write(DateTime.Now)
            WriteFile.Close()
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        ' Starts the registry editor directly, without the confirmation prompt used for the other
        ' system tools.
        System.Diagnostics.Process.Start("regedit.exe")
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        System.Diagnostics.Process.Start("SecureEraser.exe")
        Dim Path As String = "SecureEraser.txt"
        If IO.File.Exists(Path) = True Then
            Dim WriteFile As New System.IO.StreamWriter(Path)
            WriteFile.Write(DateTime.Now)
            WriteFile.Close()
        End If
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Dim Response As DialogResult
        Response = MessageBox.Show("An internal tool from Microsoft Windows will be launched. Please click OK to continue.", "PC House Keeper 2012", MessageBoxButtons.OKCancel)
        If Response = Windows.Forms.DialogResult.OK Then
            ' Passes appwiz.cpl to Control Panel, which opens the list of installed programs.
            System.Diagnostics.Process.Start("C:\Windows\System32\control.exe", "appwiz.cpl")
        End If
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim Response As DialogResult
        Response = MessageBox.Show("An external tool from Microsoft's Windows SysInternals Suite will be launched. Please click OK to continue.", "PC House Keeper 2012", MessageBoxButtons.OKCancel)
        If Response = Windows.Forms.DialogResult.OK Then
            ' This modal message must be closed before the tool is started.
            MessageBox.Show("Click on 'Refresh' to start scanning...")
            System.Diagnostics.Process.Start("DiskView.exe")
        End If
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Dim Response As DialogResult
        Response = MessageBox.Show("An internal tool from Microsoft Windows will be launched. Please click OK to continue.", "PC House Keeper 2012", MessageBoxButtons.OKCancel)
        If Response = Windows.Forms.DialogResult.OK Then
            MessageBox.Show("PC House Keeper 2012 will now launch the Windows Disk Cleanup tool. Please wait for the program to load.")
            ' Starts Disk Cleanup with an empty argument string, so it runs with its own default
            ' options.
            System.Diagnostics.Process.Start("cleanmgr.exe", "")
        End If
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim Response As DialogResult
        Response = MessageBox.Show("An external tool from Microsoft's Windows SysInternals Suite will be launched. Please click OK to continue.", "PC House Keeper 2012", MessageBoxButtons.OKCancel)
        If Response = Windows.Forms.DialogResult.OK Then
            System.Diagnostics.Process.Start("autoruns.exe")
        End If
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Dim Response As DialogResult
        Response = MessageBox.Show("An external tool from Microsoft's Windows SysInternals Suite will be launched. Please click OK to continue.", "PC House Keeper 2012", MessageBoxButtons.OKCancel)
        If Response = Windows.Forms.DialogResult.OK Then
            System.Diagnostics.Process.Start("procexp.exe")
        End If
    End Sub

    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        ' The tools here and in Button19 to Button21 start without any confirmation prompt.
        System.Diagnostics.Process.Start("StartupManager.exe")
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Dim Response As DialogResult
        Response = MessageBox.Show("An internal tool from Microsoft Windows will be launched. Please click OK to continue.", "PC House Keeper 2012", MessageBoxButtons.OKCancel)
        If Response = Windows.Forms.DialogResult.OK Then
            ' A .cpl file has no entry point of its own; Process.Start opens it through its file
            ' association, which shows the Internet options panel.
            System.Diagnostics.Process.Start("inetcpl.cpl")
        End If
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Dim Response As DialogResult
        Response = MessageBox.Show("An internal tool from Microsoft Windows will be launched. Please click OK to continue.", "PC House Keeper 2012", MessageBoxButtons.OKCancel)
        If Response = Windows.Forms.DialogResult.OK Then
            ' The netconnections argument makes Control Panel open the network connections folder.
            System.Diagnostics.Process.Start("C:\Windows\System32\control.exe", "netconnections")
        End If
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        System.Diagnostics.Process.Start("MACScanner.exe")
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        System.Diagnostics.Process.Start("IPScanner.exe")
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        System.Diagnostics.Process.Start("MACChanger.exe")
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Dim Response As DialogResult
        Response = MessageBox.Show("An external tool from Microsoft's Windows SysInternals Suite will be launched. Please click OK to continue.", "PC House Keeper 2012", MessageBoxButtons.OKCancel)
        If Response = Windows.Forms.DialogResult.OK Then
            System.Diagnostics.Process.Start("Tcpview.exe")
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Opening a URL through Process.Start hands it to the default browser.
        System.Diagnostics.Process.Start("http://www.vendor.example")
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://www.vendor.example/logonchangerpro.html")
    End Sub

    ''' <summary>
    ''' The six screens lie at the same place; only the one chosen with the picture buttons on the
    ''' left is visible.
    ''' </summary>
    Private Sub ShowScreen(ByVal Screen As TabControl)
        ' The array is built anew on each call, and the loop sets Visible on all six controls so
        ' that only one stays shown.
        For Each Tab As TabControl In {TabControl1, TabControl2, TabControl3, TabControl4, TabControl5, TabControl6}
            ' The Is test compares references, so passing a control that is not in the array hides
            ' all six.
            Tab.Visible = Tab Is Screen
        Next
    End Sub

    Private Sub LoadHomeScreen()
        ' The home screen is TabControl1. Form1_Load and PictureBox1 both reach it through this
        ' method.
        ShowScreen(TabControl1)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        LoadHomeScreen()
    End Sub

    Private Sub PictureBox2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox2.Click
        ShowScreen(TabControl2)
    End Sub

    Private Sub PictureBox3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox3.Click
        ShowScreen(TabControl3)
    End Sub

    Private Sub PictureBox4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox4.Click
        ShowScreen(TabControl4)
    End Sub

    Private Sub PictureBox5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox5.Click
        ShowScreen(TabControl5)
    End Sub

    Private Sub PictureBox6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PictureBox6.Click
        ShowScreen(TabControl6)
    End Sub

    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        ' Shows Form2 again after it has been hidden or closed; each Tick keeps updating the same
        ' default instance.
        Form2.Show()
    End Sub
End Class
