Imports System.IO
Imports BelvaVex

Public Class BelvaVexTests
    ''' <summary>
    ''' The release file the update stub serves, found four folders up from the test output; the
    ''' install test compares its content with the downloaded and the replaced file.
    ''' </summary>
    Private Shared ReadOnly releaseFile As New FileInfo(Path.Combine(Application.StartupPath, "../../../../stubs/WebServiceUpdateStub/files/24CaratJewel.exe"))

    Private Shared Sub ClickLink(ByVal link As LinkLabel)
        ' Calls LinkLabel's non-public OnLinkClicked with the label's first link, which raises
        ' LinkClicked as a mouse click would; the label must have at least one link.
        Dim onLinkClicked = GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        onLinkClicked.Invoke(link, New Object() {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    <Fact>
    Public Sub StartWithANewerVersionShowsTheTrayIconAndTheOfferAtTheBottomRight()
        ' These are the default instances from My.Forms, the same ones Form1_Load shows through
        ' Frm_Confirm.Show(), so the test reads the form that the load step opened.
        Dim main As Form1 = BelvaVex.My.MyProject.Forms.Form1
        main.Show()
        Dim offer As Frm_Confirm = BelvaVex.My.MyProject.Forms.Frm_Confirm
        Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
        Assert.True(offer.Visible)
        Assert.True(main.NotifyIcon1.Visible)
        Assert.Equal(area.Right - offer.Width - 15, offer.Left)
        Assert.Equal(area.Bottom - 210, offer.Top)
        offer.Close()
        main.Close()
    End Sub

    <Fact>
    Public Sub MoreInfoShowsBothVersionsTheSizeAndTheMinutes()
        Dim main As Form1 = BelvaVex.My.MyProject.Forms.Form1
        main.Show()
        ClickLink(BelvaVex.My.MyProject.Forms.Frm_Confirm.lbl_more)
        Dim info As Frm_Information = BelvaVex.My.MyProject.Forms.Frm_Information
        Assert.True(info.Visible)
        ' The test expects an installed version of 30 and a latest version of 31.
        Assert.Equal("30", info.lbl_current.Text)
        Assert.Equal("31", info.lbl_Latest.Text)
        ' The expected size is the byte count divided by 1048576, turned into text by the default
        ' conversion; a 524288-byte file would give "0.5 MB".
        Assert.Equal(releaseFile.Length / 1048576.0 & " MB", info.lbl_Size.Text)
        Assert.Equal("Time Required 0 Min For 256 Kbps", info.lbl_time.Text)
        info.Close()
        BelvaVex.My.MyProject.Forms.Frm_Confirm.Close()
        main.Close()
    End Sub

    ''' <summary>
    ''' BelvaVex.exe started as a process from a folder of its own, with an installed release file,
    ''' the given .config, and its user settings kept in a home folder of its own.
    ''' </summary>
    Private Class Installed
        ''' <summary>
        ''' A random folder under the temp path, so that each instance runs with its own files; its
        ''' user settings go to the sibling folder named Folder &amp; "-home".
        ''' </summary>
        Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Public Program As Process

        Public Sub New(ByVal config As String)
            Directory.CreateDirectory(Folder)
            For Each file As String In Directory.GetFiles(Application.StartupPath, "*.dll").Append(Path.Combine(Application.StartupPath, "BelvaVex.exe"))
                IO.File.Copy(file, Path.Combine(Folder, Path.GetFileName(file)))
            Next
            IO.File.WriteAllText(Path.Combine(Folder, "BelvaVex.exe.config"), config)
            IO.File.WriteAllText(Path.Combine(Folder, "24CaratJewel.exe"), "version 30")
            Start()
        End Sub

        Public Sub Start()
            Dim info As New ProcessStartInfo("mono", "BelvaVex.exe") With {.WorkingDirectory = Folder, .UseShellExecute = False}
            ' Both XDG folders point at the instance's own home folder, so settings saved by one
            ' run land there, where the install test finds user.config, and runs don't share them.
            info.EnvironmentVariables("XDG_DATA_HOME") = Folder & "-home"
            info.EnvironmentVariables("XDG_CONFIG_HOME") = Folder & "-home"
            Program = Process.Start(info)
        End Sub

        Public Function File(ByVal name As String) As String
            Return IO.File.ReadAllText(Path.Combine(Folder, name))
        End Function

        ' Clicks the visible window of that name (Mono names each control's window by its text).
        Public Sub Click(ByVal name As String)
            ' With --sync, xdotool waits until a visible window whose name matches the anchored
            ' pattern exists, then clicks 5 pixels in from its corner; a click that never happens
            ' only shows up through the assertions that follow.
            Dim xdotool As Process = Process.Start("xdotool", "search --sync --onlyvisible --name ""^" & name & "$"" mousemove --window %1 5 5 click 1")
            If Not xdotool.WaitForExit(30000) Then xdotool.Kill()
        End Sub

        Public Function Ended() As Boolean
            ' Gives true only when the process exits within 30 seconds with exit code 0; a process
            ' still running is killed and counts as false.
            If Program.WaitForExit(30000) Then Return Program.ExitCode = 0
            Program.Kill()
            Return False
        End Function
    End Class

    Private Shared ReadOnly config As String = File.ReadAllText(Path.Combine(Application.StartupPath, "BelvaVex.exe.config"))

    <Fact>
    Public Sub NoHidesTheTrayIconAndEndsWithoutDownloading()
        Dim program As New Installed(config)
        program.Click("No")
        Assert.True(program.Ended())
        Assert.Equal("version 30", program.File("24CaratJewel.exe"))
        ' The Download folder is created only by the download step, so its absence shows that
        ' nothing was fetched.
        Assert.False(Directory.Exists(Path.Combine(program.Folder, "Download")))
    End Sub

    <Fact>
    Public Sub YesDownloadsAndInstallsTheReleaseThenClosingUpdate1Ends()
        Dim program As New Installed(config)
        program.Click("Yes")
        ' Clicking Update1's text waits until it shows, after the download and replacement.
        program.Click("Latest Updates Are Installed")
        Assert.Equal(File.ReadAllText(releaseFile.FullName), program.File("Download/24CaratJewel.exe"))
        Assert.Equal(File.ReadAllText(releaseFile.FullName), program.File("24CaratJewel.exe"))
        Dim userConfig As String = Directory.GetFiles(program.Folder & "-home", "user.config", SearchOption.AllDirectories).Single()
        ' The saved InstalledVersion setting must now hold the latest version, 31.
        Assert.Contains("<value>31</value>", File.ReadAllText(userConfig))
        program.Click("&Ok")
        Assert.True(program.Ended())
    End Sub

    <Fact>
    Public Sub StartWhenTheLatestIsInstalledEndsWithoutOffering()
        ' Updating through the program records the latest version as the installed one.
        Dim program As New Installed(config)
        program.Click("Yes")
        program.Click("&Ok")
        Assert.True(program.Ended())
        ' Removing the folder lets the assertion after the restart show that the second run
        ' downloaded nothing.
        Directory.Delete(Path.Combine(program.Folder, "Download"), True)
        ' Restarting in the same folder and home folder makes the program read the saved version
        ' 31, which is not lower than the latest, so Form1_Load hides the tray icon and ends.
        program.Start()
        Assert.True(program.Ended())
        Assert.False(Directory.Exists(Path.Combine(program.Folder, "Download")))
    End Sub
End Class
