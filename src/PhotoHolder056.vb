Friend NotInheritable Class PhotoHolder056
    Public Shared Sub Apply(format As Globalization.DateTimeFormatInfo, separator As String)
        format.DateSeparator = separator
    End Sub
End Class
