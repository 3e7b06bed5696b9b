Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SharedHolder58
    Friend Shared Function Invoke(value As Object) As Decimal
        Return Conversions.ToDecimal(value)
    End Function
    Friend Shared Function ToDecimal(value As Object) As Decimal
        Return Conversions.ToDecimal(value)
    End Function
End Class
