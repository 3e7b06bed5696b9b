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
    Friend Shared Function c10979748b38de911641157d6c7fb43f4(target As Object) As Object
        Return target.Properties
    End Function
End Class
