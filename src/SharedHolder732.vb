Friend NotInheritable Class SharedHolder732
    Friend Shared Function Compare(first As Decimal, second As Decimal) As Integer
        Return Decimal.Compare(first, second)
    End Function
End Class
