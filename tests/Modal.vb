''' <summary>
''' Answers the modal forms that a test opens, from within their modal loops.
''' </summary>
Module Modal

    ' Hands the next form that opens to answer.
    Sub WhenShown(ByVal answer As Action(Of Form))
        Dim known As Integer = Application.OpenForms.Count
        Dim tmr As New Timer With {.Interval = 50}
        AddHandler tmr.Tick, Sub()
                                 If Application.OpenForms.Count <= known Then Return
                                 tmr.Dispose()
                                 answer(Application.OpenForms(known))
                             End Sub
        tmr.Start()
    End Sub

    ' Runs run, closes the message box it shows and returns its message (Mono's message box is a
    ' form that keeps the message in msgbox_text).
    Function MessageOf(ByVal run As Action) As String
        Dim message As String = Nothing
        WhenShown(Sub(box)
                      message = CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box))
                      box.Close()
                  End Sub)
        run()
        Return message
    End Function

End Module
