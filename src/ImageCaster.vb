Friend NotInheritable Class ImageCaster
    Public Shared Function Cast(value As Object) As Image
        Return CType(value, Image)
    End Function
End Class
