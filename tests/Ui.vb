' Drives the forms as a user would: a modal dialog or message box blocks its caller, so a timer started
' before the click finds it among the open forms, acts on it and closes it.
Module Ui

    Function WhenOpen(match As Func(Of Form, Boolean), act As Action(Of Form)) As Timer
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each form As Form In Application.OpenForms
                    If match(form) Then
                        timer.Stop()
                        act(form)
                        form.Close()
                        Exit For
                    End If
                Next
            End Sub
        timer.Start()
        Return timer
    End Function

    Function IsMessageBox(form As Form) As Boolean
        Return form.GetType().Name = "MessageBoxForm"
    End Function

    ' Raises a control's event as Windows Forms does, through its protected On… method.
    Sub Raise(control As Control, method As String, e As EventArgs)
        control.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {e})
    End Sub

End Module
