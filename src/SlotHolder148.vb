Friend NotInheritable Class SlotHolder148
    Friend Shared Sub Apply(options As Object, value As Boolean)
        options.AlwaysVisible = value
    End Sub
    Friend Shared Sub Invoke(options As Object, value As Boolean)
        options.AlwaysVisible = value
    End Sub
End Class
