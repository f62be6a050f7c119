''' <summary>
''' Downloads the release file from its address into the download folder.
''' </summary>
Public Class Start1
    Public Sub Download()
        IO.Directory.CreateDirectory(DownloadFolder)
        Using client As New Net.WebClient()
            client.DownloadFile(ReleaseAddress, DownloadedFile)
        End Using
    End Sub
End Class
