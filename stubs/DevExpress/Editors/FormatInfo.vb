' Stands in for DevExpress: DevExpress.Utils.FormatInfo.
Namespace DevExpress.Utils
    Public Class FormatInfo
        Public Property FormatType As FormatType
        Public Property FormatString As String = ""
        Public Property Format As IFormatProvider
        Public Overridable Function GetDisplayText(val As Object) As String
            If val Is Nothing OrElse TypeOf val Is DBNull Then Return ""
            If FormatString <> "" AndAlso TypeOf val Is IFormattable Then Return DirectCast(val, IFormattable).ToString(FormatString, Format)
            Return val.ToString()
        End Function
    End Class
End Namespace
