Friend NotInheritable Class SharedHolder014
    Friend Shared Function Execute(target As Object) As Object
        Return target.Properties
    End Function
    Friend Shared Function GetValue(target As Object) As Object
        Return target.Properties
    End Function
    Friend Shared Function Invoke(target As Object) As Object
        Return target.Properties
    End Function
    Friend Shared Function InvokeInstance(target As Object) As Object
        Return target.Properties
    End Function
    Friend Shared Function Resolve(target As Object) As Object
        Return target.Properties
    End Function
    Friend Shared Function GetProperties(target As Object) As Object
        Return target.Properties
    End Function
End Class
