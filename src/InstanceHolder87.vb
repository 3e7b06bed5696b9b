Friend NotInheritable Class InstanceHolder87
    Public Shared Function Count(nodes As IEnumerable(Of HtmlAgilityPack.HtmlNode)) As Integer
        Return Enumerable.Count(nodes)
    End Function
    Public Shared Function Execute(nodes As IEnumerable(Of HtmlAgilityPack.HtmlNode)) As Integer
        Return Enumerable.Count(nodes)
    End Function
    Public Shared Function InvokeOn(nodes As IEnumerable(Of HtmlAgilityPack.HtmlNode)) As Integer
        Return Enumerable.Count(nodes)
    End Function
    Public Shared Function [Call](nodes As IEnumerable(Of HtmlAgilityPack.HtmlNode)) As Integer
        Return Enumerable.Count(nodes)
    End Function
    Public Shared Function Apply(nodes As IEnumerable(Of HtmlAgilityPack.HtmlNode)) As Integer
        Return Enumerable.Count(nodes)
    End Function
    Public Shared Function Invoke(nodes As IEnumerable(Of HtmlAgilityPack.HtmlNode)) As Integer
        Return Enumerable.Count(nodes)
    End Function
    Public Shared Function GetCount(nodes As IEnumerable(Of HtmlAgilityPack.HtmlNode)) As Integer
        Return Enumerable.Count(nodes)
    End Function
End Class
