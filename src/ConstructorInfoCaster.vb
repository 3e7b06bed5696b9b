Friend NotInheritable Class ConstructorInfoCaster
    Public Shared Function ToConstructorInfo(value As Object) As Reflection.ConstructorInfo
        Return DirectCast(value, Reflection.ConstructorInfo)
    End Function
End Class
