Friend NotInheritable Class DialogService
    Public Shared Function ShowDialog(form As Form, owner As IWin32Window) As DialogResult
        Return form.ShowDialog(owner)
    End Function
    Public Shared Function Invoke(form As Form, owner As IWin32Window) As DialogResult
        Return form.ShowDialog(owner)
    End Function
End Class
