Imports Update_Self.com.torrirex.www

''' <summary>
''' The tray form. On start it asks the update service for the latest version of the software
''' and, where that is newer than the installed one, offers it in Frm_Confirm.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim service As New WebServiceUpdate()
        MainExe = My.Settings.InstalledVersion
        LatestExe = service.ProvideVersion(My.Settings.SoftwareName)
        If LatestExe > MainExe Then
            Dim release As DataRow = service.ProvideFileName(My.Settings.SoftwareName).Tables(0).Rows(0)
            ReleaseFile = release("SWFileName")
            ReleaseAddress = service.ProvideFilePath(release("SWFileNumber"))
            Dim request As Net.WebRequest = Net.WebRequest.Create(ReleaseAddress)
            request.Method = "HEAD"
            Using response As Net.WebResponse = request.GetResponse()
                FileSize = response.ContentLength
            End Using
            Frm_Confirm.Show()
        Else
            ' End skips normal form closing, so the tray icon is hidden first or it lingers.
            Me.NotifyIcon1.Visible = False
            End
        End If
    End Sub
End Class
