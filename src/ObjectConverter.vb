Friend NotInheritable Class ObjectConverter
    Public Shared Function Invoke(value As Double, digits As Integer) As Double
        Return Math.Round(value, digits)
    End Function
    Public Shared Function Round(value As Double, digits As Integer) As Double
        Return Math.Round(value, digits)
    End Function
End Class
