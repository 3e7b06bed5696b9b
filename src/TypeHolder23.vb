Friend NotInheritable Class TypeHolder23
    Friend Shared Sub Apply(format As System.Globalization.NumberFormatInfo, separator As String)
        format.NumberDecimalSeparator = separator
    End Sub
End Class
