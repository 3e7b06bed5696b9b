Friend NotInheritable Class SharedInstanceHolder078
    Friend Shared Function YearOf(value As Date) As Integer
        Return value.Year
    End Function
End Class
