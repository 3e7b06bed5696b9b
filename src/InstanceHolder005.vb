Friend NotInheritable Class InstanceHolder005
    Public Shared Function MonthOf(value As Date) As Integer
        Return value.Month
    End Function
End Class
