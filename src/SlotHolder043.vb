Friend NotInheritable Class SlotHolder043
    Friend Shared Function Run(value As Decimal, format As String) As String
        Return value.ToString(format)
    End Function
End Class
