Imports Microsoft.VisualBasic.CompilerServices

Friend NotInheritable Class Vortex
    Friend Shared Function Convert(value As String) As Date
        Return Conversions.ToDate(value)
    End Function
    Friend Shared Function Invoke(value As String) As Date
        Return Conversions.ToDate(value)
    End Function
    Friend Shared Function Map(value As String) As Date
        Return Conversions.ToDate(value)
    End Function
    Friend Shared Function Parse(value As String) As Date
        Return Conversions.ToDate(value)
    End Function
    Friend Shared Function ParseDate(value As String) As Date
        Return Conversions.ToDate(value)
    End Function
    Friend Shared Function Read(value As String) As Date
        Return Conversions.ToDate(value)
    End Function
    Friend Shared Function Run(value As String) As Date
        Return Conversions.ToDate(value)
    End Function
    Friend Shared Function ToDate(value As String) As Date
        Return Conversions.ToDate(value)
    End Function
    Friend Shared Function Transform(value As String) As Date
        Return Conversions.ToDate(value)
    End Function
End Class
