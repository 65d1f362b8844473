Imports System.Reflection

' Answers the dialogs that the program opens, as a user would, so that no test waits on one.
Module Dialogs

    ' Runs action; a visible form that match accepts, opened meanwhile, is handed to answer.
    ' Mono ends a modal loop at once on what a dialog closed just before left in the queue: drain it first.
    Sub WhileOpen(action As Action, match As Func(Of Form, Boolean), answer As Action(Of Form))
        Application.DoEvents()
        Dim watch As New Timer With {.Interval = 50}
        AddHandler watch.Tick,
            Sub()
                Dim found = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Visible AndAlso match(f))
                If found IsNot Nothing Then
                    watch.Stop()
                    answer(found)
                End If
            End Sub
        watch.Start()
        Try
            action()
        Finally
            watch.Dispose()
        End Try
    End Sub

    ' Runs action, clicks the button reply of the message box it opens, and returns the box's text.
    Function AnswerMessage(action As Action, Optional reply As String = "OK") As String
        Dim text As String = Nothing
        WhileOpen(action, Function(f) f.GetType().Name = "MessageBoxForm",
            Sub(box)
                text = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                box.Controls.OfType(Of Button)().First(Function(b) b.Text.Replace("&", "") = reply).PerformClick()
            End Sub)
        Return text
    End Function

    ' Lets the program's timers run until done holds, for ten seconds at most.
    Sub PumpUntil(done As Func(Of Boolean))
        Dim limit = Date.Now.AddSeconds(10)
        While Not done() AndAlso Date.Now < limit
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

End Module
