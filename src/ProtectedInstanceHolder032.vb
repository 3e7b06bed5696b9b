Friend NotInheritable Class ProtectedInstanceHolder032
    Public Shared Function GetOuterHtml(node As HtmlAgilityPack.HtmlNode) As String
        Return node.OuterHtml
    End Function
    Public Shared Function [Call](node As HtmlAgilityPack.HtmlNode) As String
        Return node.OuterHtml
    End Function
    Public Shared Function GetHtml(node As HtmlAgilityPack.HtmlNode) As String
        Return node.OuterHtml
    End Function
End Class
