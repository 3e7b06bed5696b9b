Friend NotInheritable Class Meridian
    Public Shared Function Combine(value As Decimal, digits As Integer) As Decimal
        Return Math.Round(value, digits)
    End Function
End Class
