Friend NotInheritable Class SharedHolder1272
    Friend Shared Function DaysIn(year As Integer, month As Integer) As Integer
        Return Date.DaysInMonth(year, month)
    End Function
End Class
