Friend NotInheritable Class SharedInstanceHolder053
    Friend Shared Sub Apply(form As Form, result As DialogResult)
        form.DialogResult = result
    End Sub
    Friend Shared Sub Invoke(form As Form, result As DialogResult)
        form.DialogResult = result
    End Sub
    Friend Shared Sub InvokeInstance(form As Form, result As DialogResult)
        form.DialogResult = result
    End Sub
    Friend Shared Sub Run(form As Form, result As DialogResult)
        form.DialogResult = result
    End Sub
    Friend Shared Sub SetDialogResult(form As Form, result As DialogResult)
        form.DialogResult = result
    End Sub
End Class
