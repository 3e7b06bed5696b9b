Friend NotInheritable Class SharedHolder107
    Friend Shared Sub Show(form As Form)
        form.Show()
    End Sub
End Class
