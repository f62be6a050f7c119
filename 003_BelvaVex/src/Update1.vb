''' <summary>
''' Says that the update is installed. Closing it, by its OK button or its close box, ends the
''' program as lbl_no does in Frm_Confirm.
''' </summary>
Public Class Update1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub Update1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' End skips normal form closing, so the tray icon is hidden first or it lingers.
        Form1.NotifyIcon1.Visible = False
        End
    End Sub
End Class
