Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class Xeric
    Friend Shared Function Convert(value As Object) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function Invoke(value As Object) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function Resolve(value As Object) As String
        Return Conversions.ToString(value)
    End Function
End Class
