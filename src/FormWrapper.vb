Friend NotInheritable Class FormWrapper
    Public Shared Function Invoke(control As Control) As Form
        Return control.FindForm()
    End Function
End Class
