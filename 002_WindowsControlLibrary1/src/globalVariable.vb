''' <summary>
''' Carries the pressed button's name from Form1 back to show_message.
''' </summary>
Module globalVariable
    Public output As String
End Module
