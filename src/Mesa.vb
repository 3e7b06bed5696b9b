Friend NotInheritable Class Mesa
    Public Shared Sub Apply(format As Globalization.DateTimeFormatInfo, pattern As String)
        format.LongDatePattern = pattern
    End Sub
End Class
