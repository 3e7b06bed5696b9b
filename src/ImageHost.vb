Friend NotInheritable Class ImageHost
    Public Shared Function Create() As HtmlAgilityPack.HtmlDocument
        Return New HtmlAgilityPack.HtmlDocument()
    End Function
    Public Shared Function Invoke() As HtmlAgilityPack.HtmlDocument
        Return New HtmlAgilityPack.HtmlDocument()
    End Function
    Public Shared Function Run() As HtmlAgilityPack.HtmlDocument
        Return New HtmlAgilityPack.HtmlDocument()
    End Function
    Public Shared Function CreateDocument() As HtmlAgilityPack.HtmlDocument
        Return New HtmlAgilityPack.HtmlDocument()
    End Function
    Public Shared Function NewDocument() As HtmlAgilityPack.HtmlDocument
        Return New HtmlAgilityPack.HtmlDocument()
    End Function
End Class
