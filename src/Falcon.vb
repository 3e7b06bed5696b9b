Friend NotInheritable Class Falcon
    Friend Shared Function Apply(form As Form) As DialogResult
        Return form.ShowDialog()
    End Function
    Friend Shared Function Execute(form As Form) As DialogResult
        Return form.ShowDialog()
    End Function
    Friend Shared Function Invoke(form As Form) As DialogResult
        Return form.ShowDialog()
    End Function
    Friend Shared Function Run(form As Form) As DialogResult
        Return form.ShowDialog()
    End Function
    Friend Shared Function Show(form As Form) As DialogResult
        Return form.ShowDialog()
    End Function
    Friend Shared Function ShowForm(form As Form) As DialogResult
        Return form.ShowDialog()
    End Function
    Friend Shared Function ShowModal(form As Form) As DialogResult
        Return form.ShowDialog()
    End Function
End Class
