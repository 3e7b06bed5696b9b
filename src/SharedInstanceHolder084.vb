Friend NotInheritable Class SharedInstanceHolder084
    Friend Shared Function Run(Of T)(items As ICollection(Of T)) As Integer
        Return items.Count
    End Function
End Class
