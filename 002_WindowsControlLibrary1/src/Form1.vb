''' <summary>
''' The dialog that show_message fills and shows. Each button leaves its English name in
''' globalVariable.output, which show_message returns once the dialog has closed.
''' </summary>
Public Class Form1

    Private Sub btn_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_ok.Click
        globalVariable.output = "OK"
        Me.Close()
    End Sub

    Private Sub btn_yes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_yes.Click
        globalVariable.output = "Yes"
        Me.Close()
    End Sub

    Private Sub btn_no_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_no.Click
        globalVariable.output = "No"
        Me.Close()
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click
        globalVariable.output = "Cancel"
        Me.Close()
    End Sub
End Class
