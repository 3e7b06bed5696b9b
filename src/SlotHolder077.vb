Friend NotInheritable Class SlotHolder077
    Friend Shared Sub Invoke(options As Object, value As Boolean)
        options.AllowMove = value
    End Sub
End Class
