Friend NotInheritable Class DateDiffCalculator
    Public Shared Function Calculate(interval As DateInterval, date1 As Date, date2 As Date, dayOfWeek As FirstDayOfWeek, weekOfYear As FirstWeekOfYear) As Long
        Return DateDiff(interval, date1, date2, dayOfWeek, weekOfYear)
    End Function
End Class
