Friend NotInheritable Class SelectionModels
    Friend Shared Function Count(Of T)(items As ICollection(Of T)) As Integer
        Return items.Count
    End Function
End Class
