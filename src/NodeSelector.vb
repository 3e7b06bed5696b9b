Friend NotInheritable Class NodeSelector
    Public Shared Function SelectNodes(node As HtmlAgilityPack.HtmlNode, xpath As String) As HtmlAgilityPack.HtmlNodeCollection
        Return node.SelectNodes(xpath)
    End Function
    Public Shared Function Execute(node As HtmlAgilityPack.HtmlNode, xpath As String) As HtmlAgilityPack.HtmlNodeCollection
        Return node.SelectNodes(xpath)
    End Function
    Public Shared Function InvokeOn(node As HtmlAgilityPack.HtmlNode, xpath As String) As HtmlAgilityPack.HtmlNodeCollection
        Return node.SelectNodes(xpath)
    End Function
    Public Shared Function [Call](node As HtmlAgilityPack.HtmlNode, xpath As String) As HtmlAgilityPack.HtmlNodeCollection
        Return node.SelectNodes(xpath)
    End Function
    Public Shared Function Apply(node As HtmlAgilityPack.HtmlNode, xpath As String) As HtmlAgilityPack.HtmlNodeCollection
        Return node.SelectNodes(xpath)
    End Function
    Public Shared Function Invoke(node As HtmlAgilityPack.HtmlNode, xpath As String) As HtmlAgilityPack.HtmlNodeCollection
        Return node.SelectNodes(xpath)
    End Function
    Public Shared Function [Select](node As HtmlAgilityPack.HtmlNode, xpath As String) As HtmlAgilityPack.HtmlNodeCollection
        Return node.SelectNodes(xpath)
    End Function
End Class
