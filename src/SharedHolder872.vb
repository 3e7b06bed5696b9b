Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SharedHolder872
    Friend Shared Function Invoke(value As Object) As Double
        Return Conversions.ToDouble(value)
    End Function
    Friend Shared Function Run(value As Object) As Double
        Return Conversions.ToDouble(value)
    End Function
End Class
