Friend NotInheritable Class Meridian
    Public Shared Function Round(value As Decimal, digits As Integer) As Decimal
        Return Math.Round(value, digits)
    End Function
End Class
