Friend NotInheritable Class SharedInstanceHolder058
    Friend Shared Function Count(items As Object) As Integer
        Return items.Count
    End Function
    Friend Shared Function GetCount(items As Object) As Integer
        Return items.Count
    End Function
    Friend Shared Function Run(items As Object) As Integer
        Return items.Count
    End Function
End Class
