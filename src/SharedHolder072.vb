Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SharedHolder072
    Friend Shared Function FormatDecimal(value As Decimal) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function Invoke(value As Decimal) As String
        Return Conversions.ToString(value)
    End Function
    Friend Shared Function Run(value As Decimal) As String
        Return Conversions.ToString(value)
    End Function
End Class
