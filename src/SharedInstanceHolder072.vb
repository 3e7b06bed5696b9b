Friend NotInheritable Class SharedInstanceHolder072
    Friend Shared Function AddInterval(interval As DateInterval, number As Double, dateValue As Date) As Date
        Return DateAndTime.DateAdd(interval, number, dateValue)
    End Function
    Friend Shared Function AddToDate(interval As DateInterval, number As Double, dateValue As Date) As Date
        Return DateAndTime.DateAdd(interval, number, dateValue)
    End Function
    Friend Shared Function Run(interval As DateInterval, number As Double, dateValue As Date) As Date
        Return DateAndTime.DateAdd(interval, number, dateValue)
    End Function
End Class
