Friend NotInheritable Class SlotHolder003
    Friend Shared Function Invoke(item As Object) As Object
        Return item.Tag
    End Function
End Class
