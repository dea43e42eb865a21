<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Starts FormWa as Main does, and answers the dialogs (MsgBox, InputBox) that an action opens.
''' </summary>
Module Ui
    Function Start() As FormWa
        Dim f As New FormWa
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Types text into a box as a user would (the box gets the focus first) and presses the button.
    ''' </summary>
    Sub Convert(box As TextBox, text As String, button As Button)
        box.Focus()
        box.Text = text
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Runs act and answers each dialog it opens with the next of answers: the button captioned
    ''' so is clicked, and where the dialog has a text box the answer is typed there and OK clicked.
    ''' A dialog past the last answer is closed, and fails the test. Returns each dialog's caption and message.
    ''' </summary>
    Function Answering(act As Action, ParamArray answers() As String) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As New List(Of Form)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each dialog As Form In New ArrayList(Application.OpenForms)
                    If TypeOf dialog Is FormWa OrElse handled.Contains(dialog) Then Continue For
                    handled.Add(dialog)
                    Dim message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    seen.Add(dialog.Text & "|" & If(message Is Nothing, "", CStr(message.GetValue(dialog))))
                    If seen.Count > answers.Length Then dialog.Close() : Continue For
                    Dim answer = answers(seen.Count - 1)
                    For Each c As Control In dialog.Controls
                        If TypeOf c Is TextBox Then c.Text = answer : answer = "OK"
                    Next
                    For Each c As Control In dialog.Controls
                        If TypeOf c Is Button AndAlso c.Text = answer Then CType(c, Button).PerformClick()
                    Next
                Next
            End Sub
        timer.Start()
        Try
            act()
        Finally
            timer.Dispose()
        End Try
        Assert.Equal(answers.Length, seen.Count)
        Return seen
    End Function
End Module
