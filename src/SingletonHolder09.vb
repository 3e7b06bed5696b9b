Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SingletonHolder09
    Friend Shared Function ToNumber(value As Object) As Single
        Return Conversions.ToSingle(value)
    End Function
    Friend Shared Function ToSingle(value As Object) As Single
        Return Conversions.ToSingle(value)
    End Function
End Class
