Friend NotInheritable Class DefaultHolder18
    Public Shared Function Invoke(name As String) As Globalization.CultureInfo
        Return New Globalization.CultureInfo(name)
    End Function
End Class
