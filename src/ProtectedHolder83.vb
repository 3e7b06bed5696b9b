Friend NotInheritable Class ProtectedHolder83
    Public Shared Function Descendants(nodes As HtmlAgilityPack.HtmlNodeCollection, name As String) As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Return nodes.Descendants(name)
    End Function
    Public Shared Function Execute(nodes As HtmlAgilityPack.HtmlNodeCollection, name As String) As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Return nodes.Descendants(name)
    End Function
    Public Shared Function [Call](nodes As HtmlAgilityPack.HtmlNodeCollection, name As String) As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Return nodes.Descendants(name)
    End Function
    Public Shared Function Apply(nodes As HtmlAgilityPack.HtmlNodeCollection, name As String) As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Return nodes.Descendants(name)
    End Function
    Public Shared Function Filter(nodes As HtmlAgilityPack.HtmlNodeCollection, name As String) As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Return nodes.Descendants(name)
    End Function
End Class
