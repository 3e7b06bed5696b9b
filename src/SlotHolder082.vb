Friend NotInheritable Class SlotHolder082
    Friend Shared Function GetItems(properties As Object) As Object
        Return properties.Items
    End Function
    Friend Shared Function Run(properties As Object) As Object
        Return properties.Items
    End Function
End Class
