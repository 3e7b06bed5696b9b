Friend NotInheritable Class ImportMappings
    Public Shared Sub Apply(info As DevExpress.Utils.FormatInfo, formatString As String)
        info.FormatString = formatString
    End Sub
End Class
