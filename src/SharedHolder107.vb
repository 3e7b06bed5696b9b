Friend NotInheritable Class SharedHolder107
    Friend Shared Sub Activate(form As Form)
        form.Show()
    End Sub
End Class
