Friend NotInheritable Class TypeHolder123
    Friend Shared Sub Invoke(form As Form)
        form.Dispose()
    End Sub
End Class
