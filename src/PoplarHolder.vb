Friend NotInheritable Class PoplarHolder
    Public Shared Function GetAttributes(node As HtmlAgilityPack.HtmlNode) As HtmlAgilityPack.HtmlAttributeCollection
        Return node.Attributes
    End Function
    Public Shared Function Invoke(node As HtmlAgilityPack.HtmlNode) As HtmlAgilityPack.HtmlAttributeCollection
        Return node.Attributes
    End Function
End Class
