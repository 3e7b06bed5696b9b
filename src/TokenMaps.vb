Friend NotInheritable Class TokenMaps
    Friend Shared Sub Invoke(form As Form)
        Application.Run(form)
    End Sub
End Class
