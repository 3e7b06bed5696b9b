Imports HtmlAgilityPack

Friend NotInheritable Class SharedHolder078
    Friend Shared Function GetNodeText(node As HtmlNode) As String
        Return node.InnerText
    End Function
End Class
