Imports HtmlAgilityPack

Friend NotInheritable Class SlotHolder053
    Friend Shared Sub [Call](node As HtmlNode, name As String, value As String)
        node.SetAttributeValue(name, value)
    End Sub
    Friend Shared Sub SetAttributeValue(node As HtmlNode, name As String, value As String)
        node.SetAttributeValue(name, value)
    End Sub
End Class
