Friend NotInheritable Class DefaultHolder09
    Public Shared Sub Invoke()
        Application.EnableVisualStyles()
    End Sub
End Class
