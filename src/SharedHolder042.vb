Friend NotInheritable Class SharedHolder042
    Friend Shared Sub Apply(form As Form)
        form.Close()
    End Sub
    Friend Shared Sub CloseForm(form As Form)
        form.Close()
    End Sub
    Friend Shared Sub Invoke(form As Form)
        form.Close()
    End Sub
    Friend Shared Sub InvokeInstance(form As Form)
        form.Close()
    End Sub
    Friend Shared Sub Run(form As Form)
        form.Close()
    End Sub
End Class
