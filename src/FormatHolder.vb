Friend NotInheritable Class FormatHolder
    Public Shared Sub Apply(format As Globalization.DateTimeFormatInfo, pattern As String)
        format.ShortTimePattern = pattern
    End Sub
End Class
