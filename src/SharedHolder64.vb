Friend NotInheritable Class SharedHolder64
    Friend Shared Sub RefreshForm(form As Form)
        form.Refresh()
    End Sub
End Class
