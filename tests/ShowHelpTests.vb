Imports System.IO
Imports Show_Help

Public Class ShowHelpTests
    Implements IDisposable

    ''' <summary>
    ''' Help files are looked up in a Help folder beside the running program, and each test creates
    ''' only the files it needs there.
    ''' </summary>
    Private ReadOnly helpDir As String = Path.Combine(Application.StartupPath, "Help")
    Private ReadOnly viewerLog As String = Path.GetTempFileName()

    ''' <summary>
    ''' This runs before each test. Deleting the Help folder makes every help file absent unless the
    ''' test creates it. The viewer variable is set before any form opens, so the help call launches
    ''' this recorder.
    ''' </summary>
    Public Sub New()
        If Directory.Exists(helpDir) Then Directory.Delete(helpDir, True)
        ' The help viewer is a host program: this one records what Help.ShowHelp asked it to open.
        Dim viewer As String = Path.GetTempFileName()
        ' The script appends all of its arguments as one line to the log, so each request leaves
        ' behind the chm path and the topic that the form asked for.
        File.WriteAllText(viewer, "#!/bin/sh" & vbLf & "echo ""$*"" >> '" & viewerLog & "'" & vbLf)
        ' A temporary file has no execute permission, and chmod is awaited so the viewer can run
        ' before the first help request.
        Process.Start("chmod", "+x " & viewer).WaitForExit()
        Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", viewer)
    End Sub

    ''' <summary>
    ''' Removing the folder afterwards keeps one test's files from satisfying another test's lookup.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If Directory.Exists(helpDir) Then Directory.Delete(helpDir, True)
    End Sub

    ''' <summary>
    ''' Folders are created along the path. An empty file is enough here because the tests check
    ''' only the path that is handed on.
    ''' </summary>
    Private Function HelpFile(ByVal relative As String) As String
        Dim full As String = Path.Combine(helpDir, relative)
        Directory.CreateDirectory(Path.GetDirectoryName(full))
        File.WriteAllText(full, "")
        Return full
    End Function

    Private Function ViewerAsked() As String
        ' The viewer is a separate process, so its log is polled for up to ten seconds. An empty
        ' result makes the following Contains assertion fail.
        Dim until As Date = Now.AddSeconds(10)
        Do While Now < until
            If File.Exists(viewerLog) AndAlso File.ReadAllText(viewerLog) <> "" Then Return File.ReadAllText(viewerLog)
            Threading.Thread.Sleep(100)
        Loop
        Return ""
    End Function

    Private Shared Function Shown() As frm_help
        Dim frm As New frm_help()
        frm.Show()
        Return frm
    End Function

    <Fact>
    Public Sub TextHelpOpensTheLanguagesChmAtTheRenamedTopic()
        ' The Sales Retail topic should open a page with a different name, joined to the chm path
        ' with ::/ in the usual chm topic form.
        Dim chm As String = HelpFile("TorriRex24CaratJewel_Marathi.chm")
        Dim frm As frm_help = Shown()
        frm.rdo_marathi.Checked = True
        frm.cmb_helpTopics.SelectedItem = "Sales Retail"
        frm.cmd_Show.PerformClick()
        Assert.Contains(chm & "::/Sales Challan.htm", ViewerAsked())
        frm.Close()
    End Sub

    <Fact>
    Public Sub TextHelpWithoutATopicOpensTheStartPage()
        ' With no topic selected, the viewer should be sent to the start page of the Hindi file.
        Dim chm As String = HelpFile("TorriRex24CaratJewel_Hindi.chm")
        Dim frm As frm_help = Shown()
        frm.rdo_hindi.Checked = True
        frm.cmd_Show.PerformClick()
        Assert.Contains(chm & "::/TorriRex Software.htm", ViewerAsked())
        frm.Close()
    End Sub

    <Fact>
    Public Sub VoiceHelpHandsTheWmvToThePlayerAndCloses()
        HelpFile("VoiceHelp/Marathi/CashBook.wmv")
        HelpFile("VoiceHelp/English/Cash Book.wmv")
        ' The form is expected to write the player path to the console, so Console.Out is
        ' captured. Finally restores it so that a failing assertion does not leave the console
        ' redirected.
        Dim output As New StringWriter()
        Dim stdout As TextWriter = Console.Out
        Console.SetOut(output)
        Try
            Dim marathi As frm_help = Shown()
            marathi.rdo_voicehelp.Checked = True
            ' Switching to voice help leaves Marathi selected, so the first form works on the
            ' Marathi recording.
            Assert.True(marathi.rdo_marathi.Checked)
            marathi.cmb_helpTopics.SelectedItem = "Cash Book"
            Assert.Equal("Cash Book", marathi.cmb_helpTopics.Text)
            marathi.cmd_Show.PerformClick()
            ' A successful voice request disposes the form, unlike text help, which the other
            ' tests close themselves.
            Assert.True(marathi.IsDisposed)

            ' Only Marathi names have their spaces removed.
            Dim english As frm_help = Shown()
            english.rdo_voicehelp.Checked = True
            english.rdo_english.Checked = True
            english.cmb_helpTopics.SelectedItem = "Cash Book"
            english.cmd_Show.PerformClick()
        Finally
            Console.SetOut(stdout)
        End Try
        ' The Marathi path has the space dropped from the topic, and both paths are expected under
        ' their language's VoiceHelp folder.
        Assert.Contains(Application.StartupPath & "\Help\VoiceHelp\Marathi\CashBook.wmv", output.ToString())
        Assert.Contains(Application.StartupPath & "\Help\VoiceHelp\English\Cash Book.wmv", output.ToString())
    End Sub

    <Fact>
    Public Sub MissingHelpFileShowsNotFoundAndKeepsTheWindowOpen()
        ' The same case runs for text help and for voice help. The Help folder was cleared, so
        ' Introduction has no file in either mode.
        For Each voice As Boolean In {False, True}
            Dim frm As frm_help = Shown()
            frm.rdo_voicehelp.Checked = voice
            frm.cmb_helpTopics.SelectedItem = "Introduction"
            Dim answered As Boolean = False
            ' The message box is found by its caption. answered proves that the box appeared, and
            ' the form still being visible afterwards proves that the failure did not close it.
            AnswerWhenShown("TorriRex 24CaratJewel Ver.3.0", Sub(box)
                                                                answered = True
                                                                box.Close()
                                                            End Sub)
            frm.cmd_Show.PerformClick()
            Assert.True(answered)
            Assert.True(frm.Visible)
            frm.Close()
        Next
    End Sub

    <Fact>
    Public Sub CloseAndEscCloseTheWindow()
        Dim frm As frm_help = Shown()
        frm.cmd_Close.PerformClick()
        Assert.True(frm.IsDisposed)

        frm = Shown()
        ' ProcessDialogKey is protected, so it is called by reflection. This follows the path a
        ' real Esc key press takes, including CancelButton handling, without needing keyboard
        ' focus.
        Dim processDialogKey = GetType(Form).GetMethod("ProcessDialogKey", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        processDialogKey.Invoke(frm, New Object() {Keys.Escape})
        Assert.True(frm.IsDisposed)
    End Sub

    <Fact>
    Public Sub SwitchingModesSwapsTheTopicListsWithoutMixingThem()
        Dim frm As frm_help = Shown()
        ' The text-mode count is kept so that, after a round trip through voice mode, the test can
        ' show the list came back unchanged in size.
        Dim textTopics As Integer = frm.cmb_helpTopics.Items.Count
        frm.rdo_voicehelp.Checked = True
        Assert.Contains("Cash Book", frm.cmb_helpTopics.Items.Cast(Of String)())
        ' A text-only topic must be absent from the voice list, which shows that the items were
        ' replaced and not appended.
        Assert.DoesNotContain("Account Display One", frm.cmb_helpTopics.Items.Cast(Of String)())
        frm.rdo_texthelp.Checked = True
        Assert.Equal(textTopics, frm.cmb_helpTopics.Items.Count)
        Assert.DoesNotContain("Cash Book", frm.cmb_helpTopics.Items.Cast(Of String)())
        frm.Close()
    End Sub
End Class
