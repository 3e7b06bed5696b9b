Friend NotInheritable Class JobHost
    Public Shared Sub Invoke(control As Control, value As Boolean)
        control.Enabled = value
    End Sub
End Class
