Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SharedHolder1313
    Friend Shared Function FormatValue(value As Object) As String
        Return Conversions.ToString(value)
    End Function
End Class
