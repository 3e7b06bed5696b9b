Friend NotInheritable Class Xenon
    Friend Shared Function Invoke(item As Object) As Object
        Return item.Control
    End Function
End Class
