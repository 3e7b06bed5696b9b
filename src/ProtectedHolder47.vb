Friend NotInheritable Class ProtectedHolder47
    Public Shared Sub Apply(format As Globalization.DateTimeFormatInfo, pattern As String)
        format.ShortDatePattern = pattern
    End Sub
End Class
