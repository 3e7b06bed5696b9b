Friend NotInheritable Class Jetty
    Public Shared Sub Apply(info As DevExpress.Utils.FormatInfo, formatType As DevExpress.Utils.FormatType)
        info.FormatType = formatType
    End Sub
End Class
