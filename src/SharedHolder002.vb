Friend NotInheritable Class SharedHolder002
    Friend Shared Function [Call](Of T)(items As ICollection(Of T)) As Integer
        Return items.Count
    End Function
End Class
