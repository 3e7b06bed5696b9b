Friend NotInheritable Class ProtectedHolder23
    Public Shared Function Apply(nodes As HtmlAgilityPack.HtmlNodeCollection, index As Integer) As HtmlAgilityPack.HtmlNode
        Return nodes(index)
    End Function
    Public Shared Function Invoke(nodes As HtmlAgilityPack.HtmlNodeCollection, index As Integer) As HtmlAgilityPack.HtmlNode
        Return nodes(index)
    End Function
    Public Shared Function GetItem(nodes As HtmlAgilityPack.HtmlNodeCollection, index As Integer) As HtmlAgilityPack.HtmlNode
        Return nodes(index)
    End Function
End Class
