Friend NotInheritable Class SlotHolder061
    Friend Shared Function Invoke(target As Control) As Boolean
        Return target.Enabled
    End Function
End Class
