Friend NotInheritable Class SharedHolder1472
    Friend Shared Function Compare(first As Date, second As Date) As Integer
        Return Date.Compare(first, second)
    End Function
    Friend Shared Function CompareValues(first As Date, second As Date) As Integer
        Return Date.Compare(first, second)
    End Function
    Friend Shared Function DaysBetween(first As Date, second As Date) As Integer
        Return Date.Compare(first, second)
    End Function
    Friend Shared Function Invoke(first As Date, second As Date) As Integer
        Return Date.Compare(first, second)
    End Function
    Friend Shared Function Run(first As Date, second As Date) As Integer
        Return Date.Compare(first, second)
    End Function
End Class
