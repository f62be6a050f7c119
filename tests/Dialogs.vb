''' <summary>
''' Answers a modal window from a timer on the test's own thread, so that no test waits for a
''' person: the first open form whose title is the given caption is handed to the answer.
''' </summary>
Module Dialogs
    Public Function AnswerWhenShown(ByVal caption As String, ByVal answer As Action(Of Form)) As Timer
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               For Each f As Form In Application.OpenForms
                                   If f.Visible AndAlso f.Text = caption Then
                                       t.Stop()
                                       answer(f)
                                       Exit For
                                   End If
                               Next
                           End Sub
        t.Start()
        Return t
    End Function
End Module
