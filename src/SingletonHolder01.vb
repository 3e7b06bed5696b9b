Imports HtmlAgilityPack

Friend NotInheritable Class SingletonHolder01
    Friend Shared Function Apply(node As HtmlNode) As String
        Return node.InnerHtml
    End Function
    Friend Shared Function Invoke(node As HtmlNode) As String
        Return node.InnerHtml
    End Function
    Friend Shared Function GetHtml(node As HtmlNode) As String
        Return node.InnerHtml
    End Function
End Class
