Imports HtmlAgilityPack

Friend NotInheritable Class SharedInstanceHolder069
    Friend Shared Function Apply(node As HtmlNode) As String
        Return node.InnerText
    End Function
    Friend Shared Function [Call](node As HtmlNode) As String
        Return node.InnerText
    End Function
    Friend Shared Function Execute(node As HtmlNode) As String
        Return node.InnerText
    End Function
    Friend Shared Function GetInnerText(node As HtmlNode) As String
        Return node.InnerText
    End Function
    Friend Shared Function GetText(node As HtmlNode) As String
        Return node.InnerText
    End Function
    Friend Shared Function Invoke(node As HtmlNode) As String
        Return node.InnerText
    End Function
    Friend Shared Function InvokeOn(node As HtmlNode) As String
        Return node.InnerText
    End Function
End Class
