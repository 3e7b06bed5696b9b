Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SharedHolder812
    Friend Shared Function Invoke(value As Object) As Decimal
        Return Conversions.ToDecimal(value)
    End Function
    Friend Shared Function Run(value As Object) As Decimal
        Return Conversions.ToDecimal(value)
    End Function
    Friend Shared Function ToNumber(value As Object) As Decimal
        Return Conversions.ToDecimal(value)
    End Function
End Class
