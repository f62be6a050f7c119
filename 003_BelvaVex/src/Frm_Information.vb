Public Class Frm_Information

    Private Sub Frm_Information_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_current.Text = MainExe
        lbl_Latest.Text = LatestExe
        lbl_Size.Text = FileSize / 1048576.0 & " MB"
        ' Minutes are MB * 1024 / 256 * 5 / 60; 10 MB gives 3.33, formatted as 3.
        lbl_time.Text = "Time Required " & Format(Val(FileSize / 1048576.0 * 1024.0 / 256.0 * 5.0 / 60), "0") & " Min For 256 Kbps"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
