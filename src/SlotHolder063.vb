Friend NotInheritable Class SlotHolder063
    Friend Shared Function GetTag(image As Image) As Object
        Return image.Tag
    End Function
    Friend Shared Function Invoke(image As Image) As Object
        Return image.Tag
    End Function
End Class
