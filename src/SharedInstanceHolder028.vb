Friend NotInheritable Class SharedInstanceHolder028
    Friend Shared Function Apply(culture As System.Globalization.CultureInfo) As System.Globalization.DateTimeFormatInfo
        Return culture.DateTimeFormat
    End Function
End Class
