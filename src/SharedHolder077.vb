Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SharedHolder077
    Friend Shared Function Handle(value As String) As Boolean
        Return Conversions.ToBoolean(value)
    End Function
    Friend Shared Function Invoke(value As String) As Boolean
        Return Conversions.ToBoolean(value)
    End Function
    Friend Shared Function Parse(value As String) As Boolean
        Return Conversions.ToBoolean(value)
    End Function
End Class
