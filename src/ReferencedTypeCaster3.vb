Friend NotInheritable Class ReferencedTypeCaster3
    Public Shared Function Cast(value As Object) As FilterDialog
        Return CType(value, FilterDialog)
    End Function
End Class
