''' <summary>
''' Asks whether to update: yes downloads via a Start1 instance, replaces the file and opens
''' Update1; no ends the program; more shows Frm_Information.
''' </summary>
Public Class Frm_Confirm
    Dim obj As New Start1
    Private Sub Frm_Confirm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ScreenResolution()
        Form1.Top = intY
        Me.Left = intX - Me.Width - 15
        Me.Top = intY - 210
    End Sub

    Private Sub lbl_yes_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbl_yes.LinkClicked
        Me.Hide()
        ' Runs before ReplaceDownloadedFile, so the replacement follows the download.
        obj.Download()
        ReplaceDownloadedFile()
        Update1.Show()
        Me.Close()
    End Sub

    Private Sub lbl_no_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbl_no.LinkClicked
        ' Hidden first since End halts the process without form closing code, which could leave a
        ' stale tray icon.
        Form1.NotifyIcon1.Visible = False
        End
    End Sub

    Private Sub lbl_more_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lbl_more.LinkClicked
        Frm_Information.Show()
    End Sub

End Class
