''' <summary>
''' Drives a separate dialog form, Form1, as a message box: show_message copies caption, text,
''' button set, language labels, fonts and, in one overload, an icon onto Form1's default instance,
''' then shows it modally and returns globalVariable.output once it closes. The small helper
''' functions supply the codes show_message expects: OK, YesNo and YesNoCancel give button types 0,
''' 1 and 2, and Exclamation, Question, Hand, Warning and Information give the image codes. The
''' control itself is hidden on each call and only mirrors caption and text in its own labels. Its
''' designer buttons serve as the source of English labels and fonts. Settings made on Form1 persist
''' between calls, so each call must set again whatever an earlier call changed.
''' </summary>
Public Class MessabeBox_UserControl

    Public Sub btn_close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_close.Click
        Me.Visible = False


    End Sub
  
    Dim Image_no As Integer

  

    Function Exclamation() As String
        Return "EXC"
    End Function
    Function Question() As String
        Return "QUS"
    End Function
    Function Hand() As String
        Return "HND"
    End Function
    Function Warning() As String
        Return "WAR"
    End Function
    Function Information() As String
        Return "INF"
    End Function
    ''' <summary>
    ''' Me.Text is a String, so 0 is stored as "0" and converted back to Integer on return; the
    ''' control's own Text is overwritten as a side effect, as in YesNo and YesNoCancel.
    ''' </summary>
    Function OK() As Integer
        Me.Text = 0
        Return Me.Text
    End Function
    Function YesNo() As Integer
        Me.Text = 1
        Return Me.Text
    End Function
    Function YesNoCancel() As Integer
        Me.Text = 2

        Return Me.Text

    End Function

    Public Function show_message(ByVal text As String, ByVal Caption As String, _
                                 ByVal form_lang As String, ByVal form_font As Font, ByVal btn_type As Integer, ByVal img As String) As String


        ' Hides this control before the dialog opens, the same state btn_close leaves it in.
        Me.Visible = False
        Me.Label1.Text = Caption
        Me.Label2.Text = text
        ' Type 0 shows only OK, 1 shows Yes and No, and 2 adds Cancel; any other value, such as 3,
        ' keeps the visibility left by the previous call.
        If btn_type = 0 Then
            Form1.btn_yes.Visible = False
            Form1.btn_no.Visible = False
            Form1.btn_ok.Visible = True
            Form1.btn_Cancel.Visible = False

        ElseIf btn_type = 1 Then
            Form1.btn_yes.Visible = True
            Form1.btn_no.Visible = True
            Form1.btn_Cancel.Visible = False
            Form1.btn_ok.Visible = False
        ElseIf btn_type = 2 Then
            Form1.btn_yes.Visible = True
            Form1.btn_no.Visible = True
            Form1.btn_Cancel.Visible = True
            Form1.btn_ok.Visible = False


        End If
        ' Any language string other than exactly "English" selects the fixed regional labels and
        ' the caller's font.
        If form_lang <> "English" Then
            Form1.Text = Caption
            Form1.Label2.Text = text
            Form1.btn_ok.Text = "Aaoko"
            Form1.btn_yes.Text = "hao"
            Form1.btn_no.Text = "naahI"
            Form1.btn_Cancel.Text = "rdd kra"


            Form1.Label2.Font = form_font
            Form1.btn_ok.Font = form_font
            Form1.btn_yes.Font = form_font
            Form1.btn_no.Font = form_font
            Form1.btn_Cancel.Font = form_font
          
        Else
            ' Copies this control's designer labels and fonts back, so an English call replaces
            ' regional labels and fonts left by an earlier call.
            Form1.Text = Caption
            Form1.Label2.Text = text
            Form1.btn_ok.Text = btn_ok.Text
            Form1.btn_yes.Text = btn_yes.Text
            Form1.btn_no.Text = btn_no.Text
            Form1.btn_Cancel.Text = btn_cancel.Text

            Form1.Label2.Font = Label2.Font
            Form1.btn_ok.Font = btn_ok.Font
            Form1.btn_yes.Font = btn_yes.Font
            Form1.btn_no.Font = btn_no.Font
            Form1.btn_Cancel.Font = btn_cancel.Font

        End If


        ' Codes match the helper functions, and EXC, INF and WAR all load the Warning resource; an
        ' unrecognised code, such as an empty string, leaves the image from the previous call in
        ' place.
        If img = "EXC" Then
            Form1.PictureBox1.Image = Nothing
            Form1.PictureBox1.Image = My.Resources.Warning

        ElseIf img = "INF" Then
            Form1.PictureBox1.Image = Nothing
            Form1.PictureBox1.Image = My.Resources.Warning

        ElseIf img = "WAR" Then
            Form1.PictureBox1.Image = Nothing
            Form1.PictureBox1.Image = My.Resources.Warning
            

        ElseIf img = "QUS" Then
            Form1.PictureBox1.Image = Nothing
            Form1.PictureBox1.Image = My.Resources.Question

        ElseIf img = "HND" Then
            Form1.PictureBox1.Image = Nothing
            Form1.PictureBox1.Image = My.Resources.Hand
            
        End If

            ' ShowDialog blocks until Form1 closes, so globalVariable.output is read only after
            ' the user has answered; this method never sets that value itself.
            Form1.ShowDialog()

        Return globalVariable.output
    End Function

    ''' <summary>
    ''' Works like the six-argument overload but never touches Form1's picture, so the icon from the
    ''' last call stays shown.
    ''' </summary>
    Public Function show_message(ByVal text As String, ByVal Caption As String, _
                                 ByVal form_lang As String, ByVal form_font As Font, ByVal btn_type As Integer) As String
        Me.Visible = False

        Me.Label1.Text = Caption
        Me.Label2.Text = text
        If btn_type = 0 Then
            Form1.btn_yes.Visible = False
            Form1.btn_no.Visible = False
            Form1.btn_ok.Visible = True
            Form1.btn_Cancel.Visible = False

        ElseIf btn_type = 1 Then
            Form1.btn_yes.Visible = True
            Form1.btn_no.Visible = True
            Form1.btn_Cancel.Visible = False
            Form1.btn_ok.Visible = False
        ElseIf btn_type = 2 Then
            Form1.btn_yes.Visible = True
            Form1.btn_no.Visible = True
            Form1.btn_Cancel.Visible = True
            Form1.btn_ok.Visible = False

        End If

        If form_lang <> "English" Then
            Form1.Text = Caption
            Form1.Label2.Text = text
            Form1.btn_ok.Text = "Aaoko"
            Form1.btn_yes.Text = "hao"
            Form1.btn_no.Text = "naahI"
            Form1.btn_Cancel.Text = "rdd kra"

        Else
            Form1.Text = Caption
            Form1.Label2.Text = text
            Form1.btn_ok.Text = btn_ok.Text
            Form1.btn_yes.Text = btn_yes.Text
            Form1.btn_no.Text = btn_no.Text
            Form1.btn_Cancel.Text = btn_cancel.Text

        End If

        ' Unlike the other overload, the caller's font is applied in both language branches,
        ' English included.
        Form1.Label2.Font = form_font
        Form1.btn_ok.Font = form_font
        Form1.btn_yes.Font = form_font
        Form1.btn_no.Font = form_font
        Form1.btn_Cancel.Font = form_font

            Form1.ShowDialog()

        Return globalVariable.output


    End Function


    ''' <summary>
    ''' Set to True by the Yes and OK buttons on this control; nothing in this class sets it back to
    ''' False.
    ''' </summary>
    Public ButtonPressed As Boolean = False
    
    Public Sub btn_yes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_yes.Click

        ButtonPressed = True

    End Sub

    Public Sub MessabeBox_UserControl_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

    End Sub

   

    Public Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        ButtonPressed = True

    End Sub

   
    Private Sub btn_cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_cancel.Click
    End Sub
End Class
