' Stand-in for the Windows Media Player ActiveX control, which is a host program and has no COM
' here. It holds only the members frm_help uses; openPlayer prints the file it was handed to
' standard output instead of playing it.
Public Class AxWindowsMediaPlayer
    Inherits System.Windows.Forms.Control
    Implements System.ComponentModel.ISupportInitialize

    Public Property OcxState As System.Windows.Forms.AxHost.State

    Public Property stretchToFit As Boolean

    Public Sub openPlayer(ByVal bstrURL As String)
        System.Console.WriteLine("openPlayer: " & bstrURL)
    End Sub

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class
