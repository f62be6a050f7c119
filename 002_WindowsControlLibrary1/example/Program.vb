' Example caller of the message-box control:
'   MessageBoxExample.exe <text> <caption> <language> <button type> [<icon code>]
' Shows the message through MessabeBox_UserControl.show_message, with the icon code when one is
' given and without it otherwise, and prints the button that was pressed.
Imports System.Drawing
Imports WindowsControlLibrary1

Module Program
    Sub Main(ByVal args As String())
        Dim box As New MessabeBox_UserControl()
        Dim font As New Font("Verdana", 9.75!)
        If args.Length > 4 Then
            Console.WriteLine(box.show_message(args(0), args(1), args(2), font, CInt(args(3)), args(4)))
        Else
            Console.WriteLine(box.show_message(args(0), args(1), args(2), font, CInt(args(3))))
        End If
    End Sub
End Module
