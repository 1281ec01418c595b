''' <summary>
''' Shows Form1 as the program does and answers the modal message boxes that its handlers open:
''' a timer started before the call ticks inside the dialog's own loop.
''' </summary>
Friend Module Dialogs
    Function ShownForm() As Form1
        Dim form As New Form1()
        form.Show()
        Return form
    End Function

    ''' <summary>Runs the action, answers every message box it shows, and returns "caption|text" of each.</summary>
    Function Answer(action As Action, Optional result As DialogResult = DialogResult.OK) As List(Of String)
        Dim shown As New List(Of String)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    Dim dialog = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Modal AndAlso f.DialogResult = DialogResult.None)
                    If dialog Is Nothing Then Return
                    ' Mono's message box keeps its text in this field.
                    Dim text = dialog.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    shown.Add(dialog.Text & "|" & If(text Is Nothing, "", CStr(text.GetValue(dialog))))
                    dialog.DialogResult = result
                End Sub
            timer.Start()
            action()
        End Using
        Return shown
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a PictureBox.</summary>
    Sub ClickOn(control As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub
End Module
