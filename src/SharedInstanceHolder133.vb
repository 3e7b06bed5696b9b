Friend NotInheritable Class SharedInstanceHolder133
    Friend Shared Function Invoke(items As Object, index As Integer) As Object
        Return items(index)
    End Function
End Class
