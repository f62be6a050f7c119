Imports System.IO

''' <summary>
''' What Form1 finds out about the update, read by the popup forms, and the steps of installing it.
''' </summary>
Module Module1
    ' The bottom right corner of the primary screen's working area.
    Public intX As Integer
    Public intY As Integer

    ' The installed and the latest version, and the size of the release file in bytes.
    Public MainExe As Integer
    Public LatestExe As Integer
    Public FileSize As Long

    ' The release file's name and its download address.
    Public ReleaseFile As String
    Public ReleaseAddress As String

    Public ReadOnly Property DownloadFolder() As String
        Get
            Return Path.Combine(Application.StartupPath, "Download")
        End Get
    End Property

    ' Where Start1.Download puts the release file, and ReplaceDownloadedFile takes it from.
    Public ReadOnly Property DownloadedFile() As String
        Get
            Return Path.Combine(DownloadFolder, ReleaseFile)
        End Get
    End Property

    Public Sub ScreenResolution()
        intX = Screen.PrimaryScreen.WorkingArea.Right
        intY = Screen.PrimaryScreen.WorkingArea.Bottom
    End Sub

    ''' <summary>
    ''' Puts the downloaded release file in place of the installed file of the same name and
    ''' records the latest version as the installed one.
    ''' </summary>
    Public Sub ReplaceDownloadedFile()
        File.Copy(DownloadedFile, Path.Combine(Application.StartupPath, ReleaseFile), True)
        My.Settings.InstalledVersion = LatestExe
        My.Settings.Save()
    End Sub
End Module
