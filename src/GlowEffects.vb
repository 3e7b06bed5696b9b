Friend NotInheritable Class GlowEffects
    Public Shared Function Children(node As HtmlAgilityPack.HtmlNode, name As String) As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Return node.Elements(name)
    End Function
    Public Shared Function Elements(node As HtmlAgilityPack.HtmlNode, name As String) As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Return node.Elements(name)
    End Function
    Public Shared Function Apply(node As HtmlAgilityPack.HtmlNode, name As String) As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Return node.Elements(name)
    End Function
    Public Shared Function Invoke(node As HtmlAgilityPack.HtmlNode, name As String) As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Return node.Elements(name)
    End Function
    Public Shared Function GetChildren(node As HtmlAgilityPack.HtmlNode, name As String) As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Return node.Elements(name)
    End Function
    Public Shared Function [Call](node As HtmlAgilityPack.HtmlNode, name As String) As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Return node.Elements(name)
    End Function
    Public Shared Function InvokeOn(node As HtmlAgilityPack.HtmlNode, name As String) As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Return node.Elements(name)
    End Function
    Public Shared Function Execute(node As HtmlAgilityPack.HtmlNode, name As String) As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Return node.Elements(name)
    End Function
    Public Shared Function GetDescendants(node As HtmlAgilityPack.HtmlNode, name As String) As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Return node.Descendants(name)
    End Function
    Public Shared Function Descendants(node As HtmlAgilityPack.HtmlNode, name As String) As IEnumerable(Of HtmlAgilityPack.HtmlNode)
        Return node.Descendants(name)
    End Function
End Class
