' Answers the modal dialogs the program opens, as a user does: a timer that ticks inside the dialog's
' loop types the file name into the focused box and presses Save, presses Cancel when no name is given,
' and presses OK on a message box, whose text it keeps.
Module Dialogs
    Function Answering(action As Action, Optional fileName As String = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim answered As New HashSet(Of Form)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each dialog In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal AndAlso answered.Add(x)).ToArray()
                    Dim message = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    If message IsNot Nothing Then seen.Add(message.GetValue(dialog))
                    If message Is Nothing AndAlso fileName IsNot Nothing Then dialog.ActiveControl.Text = fileName
                    Dim press = If(message IsNot Nothing, "OK", If(fileName Is Nothing, "Cancel", "Save"))
                    Buttons(dialog).First(Function(b) b.Text = press).PerformClick()
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

    Private Iterator Function Buttons(parent As Control) As IEnumerable(Of Button)
        For Each child As Control In parent.Controls
            If TypeOf child Is Button Then Yield child
            For Each inner In Buttons(child)
                Yield inner
            Next
        Next
    End Function

    ' A mouse click on a control that has no PerformClick, such as a picture.
    Sub Click(target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ' The program's default form instances (My.Forms), dropped after each test so the next starts afresh.
    Function Forms() As Global.tbalance.My.MyProject.MyForms
        Return Global.tbalance.My.MyProject.Forms
    End Function
End Module
