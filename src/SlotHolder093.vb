Friend NotInheritable Class SlotHolder093
    Friend Shared Function Invoke(e As Object) As Object
        Return e.Info
    End Function
End Class
