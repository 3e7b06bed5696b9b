Friend NotInheritable Class SharedHolder104
    Friend Shared Function Apply(form As Form) As DialogResult
        Return form.DialogResult
    End Function
    Friend Shared Function GetDialogResult(form As Form) As DialogResult
        Return form.DialogResult
    End Function
    Friend Shared Function GetResult(form As Form) As DialogResult
        Return form.DialogResult
    End Function
    Friend Shared Function Invoke(form As Form) As DialogResult
        Return form.DialogResult
    End Function
End Class
