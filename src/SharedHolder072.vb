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
    Friend Shared Function c8a1ec3a5ce87197b4fd0b30211f1ec4e(value As Decimal) As String
        Return Conversions.ToString(value)
    End Function
End Class
