Imports WindowsControlLibrary1
Imports Images = WindowsControlLibrary1.My.Resources.Resources

Public Class MessageBoxTests
    ''' <summary>
    ''' One control instance serves every call within a test. xUnit builds a new class instance for
    ''' each Fact, so state does not carry between tests. Within a test, however, later show_message
    ''' calls see what earlier ones left on the dialog, and several tests depend on that.
    ''' </summary>
    Private ReadOnly box As New MessabeBox_UserControl()
    Private ReadOnly regional As New Font("Verdana", 12.0!)
    ' The captions of the buttons that the dialog showed, in the order OK, Yes, No, Cancel.
    Private seen As String

    ''' <summary>
    ''' The assertions assume that show_message displays this default instance of the form. Reading
    ''' it after a call therefore shows the captions, font and image that the call left behind.
    ''' </summary>
    Private Shared ReadOnly Property Dialog As Form1
        Get
            Return Global.WindowsControlLibrary1.My.MyProject.Forms.Form1
        End Get
    End Property

    ' Runs a show_message call and, while its dialog is up, notes the buttons and presses one.
    Private Function Pressing(ByVal button As Func(Of Form1, Button), ByVal show As Func(Of String)) As String
        ' The timer starts before show runs because the dialog is modal and the call does not
        ' return until the window closes. Inside that modal loop, Tick runs on this thread, finds
        ' the form captioned Sales, records its buttons and clicks the chosen one, so show returns
        ' that button's name.
        AnswerWhenShown("Sales", Sub(f)
                                     Dim dlg As Form1 = CType(f, Form1)
                                     ' Hidden buttons are left out of the joined text, so seen
                                     ' reveals which set of buttons the button-type argument
                                     ' produced.
                                     seen = String.Join(",", From b In {dlg.btn_ok, dlg.btn_yes, dlg.btn_no, dlg.btn_Cancel} Where b.Visible Select b.Text)
                                     button(dlg).PerformClick()
                                 End Sub)
        Return show()
    End Function

    <Fact>
    Public Sub ShowMessageWithIconSetsButtonsCaptionsIconAndReturnsThePressedButton()
        ' All three icon codes from the control go through the same OK-only call. The button,
        ' caption and label checks must therefore hold whichever of these icons is chosen.
        For Each code As String In {box.Exclamation(), box.Information(), box.Warning()}
            Assert.Equal("OK", Pressing(Function(d) d.btn_ok, Function() box.show_message("Saved", "Sales", "English", regional, box.OK(), code)))
            Assert.Equal(" OK", seen)
            Assert.Equal(Images.Warning.Size, Dialog.PictureBox1.Image.Size)
        Next
        Assert.Equal("Sales", Dialog.Text)
        Assert.Equal("Saved", Dialog.Label2.Text)

        ' A Marathi call with YesNo swaps the English captions for regional text. It also applies
        ' the passed font to the message label and to the buttons, as the two Font assertions
        ' below check.
        Assert.Equal("No", Pressing(Function(d) d.btn_no, Function() box.show_message("Save?", "Sales", "Marathi", regional, box.YesNo(), box.Question())))
        Assert.Equal("hao,naahI", seen)
        Assert.Equal(regional, Dialog.Label2.Font)
        Assert.Equal(regional, Dialog.btn_no.Font)
        Assert.Equal(Images.Question.Size, Dialog.PictureBox1.Image.Size)

        Assert.Equal("Cancel", Pressing(Function(d) d.btn_Cancel, Function() box.show_message("Delete?", "Sales", "English", regional, box.YesNoCancel(), box.Hand())))
        Assert.Equal("Yes,No,Cancel", seen)
        Assert.Equal(Images.Hand.Size, Dialog.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Public Sub ShowMessageWithoutIconAppliesTheFontInEnglishTooAndKeepsTheIcon()
        ' This first call sets an icon through the six-argument form. The five-argument call below
        ' takes no icon code, and Assert.Same checks by reference that the earlier image stays in
        ' place.
        Pressing(Function(d) d.btn_ok, Function() box.show_message("Saved", "Sales", "English", regional, 0, "HND"))
        Dim icon As Image = Dialog.PictureBox1.Image
        Assert.Equal("Yes", Pressing(Function(d) d.btn_yes, Function() box.show_message("Print?", "Sales", "English", regional, 1)))
        Assert.Equal("Yes,No", seen)
        Assert.Equal("Print?", Dialog.Label2.Text)
        Assert.Equal(regional, Dialog.Label2.Font)
        Assert.Equal(regional, Dialog.btn_yes.Font)
        Assert.Same(icon, Dialog.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub CloseButtonHidesTheControlAndOkAndYesSetButtonPressed()
        ' PerformClick raises Click only when the button can be selected, and that needs a visible
        ' parent, so the control is placed on a form that is shown.
        Dim host As New Form()
        host.Controls.Add(box)
        host.Show()
        ' No and Cancel leave ButtonPressed false, while OK sets it.
        box.btn_no.PerformClick()
        box.btn_cancel.PerformClick()
        Assert.False(box.ButtonPressed)
        box.btn_ok.PerformClick()
        Assert.True(box.ButtonPressed)
        ' A later click does not clear the flag, so it is reset by hand before Yes to prove that
        ' Yes sets it on its own.
        box.ButtonPressed = False
        box.btn_yes.PerformClick()
        Assert.True(box.ButtonPressed)
        box.btn_close.PerformClick()
        Assert.False(box.Visible)
        host.Close()
    End Sub

    <Fact>
    Public Sub ButtonTypeOtherThanZeroOneOrTwoKeepsThePreviousButtons()
        ' Type 2 first brings up Yes, No and Cancel. Type 7 matches no case, so the second dialog
        ' must still show those three buttons.
        Pressing(Function(d) d.btn_no, Function() box.show_message("Delete?", "Sales", "English", regional, 2, "QUS"))
        Pressing(Function(d) d.btn_yes, Function() box.show_message("Delete?", "Sales", "English", regional, 7, "QUS"))
        Assert.Equal("Yes,No,Cancel", seen)
    End Sub

    <Fact>
    Public Sub IconCodeMatchingNoneKeepsThePreviousImage()
        Pressing(Function(d) d.btn_ok, Function() box.show_message("Saved", "Sales", "English", regional, 0, "QUS"))
        Dim icon As Image = Dialog.PictureBox1.Image
        ' XYZ matches none of the icon codes, so the image set by QUS in the first call should
        ' remain.
        Pressing(Function(d) d.btn_ok, Function() box.show_message("Saved", "Sales", "English", regional, 0, "XYZ"))
        Assert.Same(icon, Dialog.PictureBox1.Image)
    End Sub

    <Fact>
    Public Sub EnglishCallAfterARegionalOnePutsTheEnglishCaptionsBack()
        ' A Hindi call with type 2 shows three regional captions.
        Pressing(Function(d) d.btn_no, Function() box.show_message("Delete?", "Sales", "Hindi", regional, 2, "QUS"))
        Assert.Equal("hao,naahI,rdd kra", seen)
        Pressing(Function(d) d.btn_no, Function() box.show_message("Delete?", "Sales", "English", regional, 2, "QUS"))
        Assert.Equal("Yes,No,Cancel", seen)
        ' The English call must put back the captions and also the fonts. Those fonts are compared
        ' with the control's own label and button fonts rather than with the regional font passed
        ' in.
        Assert.Equal(box.Label2.Font, Dialog.Label2.Font)
        Assert.Equal(box.btn_no.Font, Dialog.btn_no.Font)
    End Sub
End Class
