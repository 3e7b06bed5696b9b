Friend NotInheritable Class TooltipStyles
    Friend Shared Function Invoke(value As Decimal) As Double
        Return Convert.ToDouble(value)
    End Function
End Class
