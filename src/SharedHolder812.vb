Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SharedHolder812
    Friend Shared Function Invoke(value As Object) As Decimal
        Return Conversions.ToDecimal(value)
    End Function
    Friend Shared Function Run(value As Object) As Decimal
        Return Conversions.ToDecimal(value)
    End Function
    Friend Shared Function ToDate(value As Object) As Decimal
        Return Conversions.ToDecimal(value)
    End Function
    Friend Shared Function ToNumber(value As Object) As Decimal
        Return Conversions.ToDecimal(value)
    End Function
    Friend Shared Function c8a1ec3a5ce87197b4fd0b30211f1ec4e(value As Object) As Decimal
        Return Conversions.ToDecimal(value)
    End Function
End Class
