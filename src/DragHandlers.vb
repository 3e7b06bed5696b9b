Friend NotInheritable Class DragHandlers
    Public Shared Function Normalize(html As String) As String
        Return System.Net.WebUtility.HtmlDecode(html)
    End Function
    Public Shared Function Invoke(html As String) As String
        Return System.Net.WebUtility.HtmlDecode(html)
    End Function
    Public Shared Function Clean(html As String) As String
        Return System.Net.WebUtility.HtmlDecode(html)
    End Function
    Public Shared Function Prepare(html As String) As String
        Return System.Net.WebUtility.HtmlDecode(html)
    End Function
    Public Shared Function Run(html As String) As String
        Return System.Net.WebUtility.HtmlDecode(html)
    End Function
End Class
