Friend NotInheritable Class StatusMessages
    Friend Shared Function Execute(properties As Object) As Object
        Return properties.FieldName
    End Function
    Friend Shared Function Invoke(properties As Object) As Object
        Return properties.FieldName
    End Function
    Friend Shared Function Resolve(properties As Object) As Object
        Return properties.FieldName
    End Function
End Class
