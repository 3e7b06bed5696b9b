Friend NotInheritable Class PhotoHolder028
    Public Shared Sub Apply(form As Form, size As Size)
        form.ClientSize = size
    End Sub
    Public Shared Sub Invoke(form As Form, size As Size)
        form.ClientSize = size
    End Sub
End Class
