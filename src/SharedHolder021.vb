Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class SharedHolder021
    Friend Shared Function Convert(value As Object) As Date
        Return Conversions.ToDate(value)
    End Function
    Friend Shared Function Invoke(value As Object) As Date
        Return Conversions.ToDate(value)
    End Function
    Friend Shared Function Map(value As Object) As Date
        Return Conversions.ToDate(value)
    End Function
    Friend Shared Function Run(value As Object) As Date
        Return Conversions.ToDate(value)
    End Function
    Friend Shared Function Run(value As Object, pattern As String) As String
        Return Strings.Format(value, pattern)
    End Function
    Friend Shared Function ToDate(value As Object) As Date
        Return Conversions.ToDate(value)
    End Function
End Class
