Friend NotInheritable Class TypeHolder28
    Friend Shared Function GetItems(target As Object) As Object
        Return target.Items
    End Function
End Class
