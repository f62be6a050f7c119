Public Class Frm_Information

    Private Sub Frm_Information_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_current.Text = MainExe
        lbl_Latest.Text = LatestExe
        lbl_Size.Text = FileSize / 1048576.0 & " MB"
        ' Minutes are MB * 1024 / 256 * 8 / 60, as 256 Kbps moves 32 KB a second; 10 MB gives 5.33, formatted as 5.
        lbl_time.Text = "Time Required " & Format(FileSize / 1048576.0 * 1024.0 / 256.0 * 8.0 / 60, "0") & " Min For 256 Kbps"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
