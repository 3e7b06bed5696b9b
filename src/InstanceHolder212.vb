Friend NotInheritable Class InstanceHolder212
    Public Shared Function GetOwner(form As Form) As Form
        Return form.Owner
    End Function
    Public Shared Function Invoke(form As Form) As Form
        Return form.Owner
    End Function
End Class
