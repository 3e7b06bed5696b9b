Imports HtmlAgilityPack

Friend NotInheritable Class SlotHolder146
    Friend Shared Function Apply(document As HtmlDocument) As HtmlNode
        Return document.DocumentNode
    End Function
    Friend Shared Function [Call](document As HtmlDocument) As HtmlNode
        Return document.DocumentNode
    End Function
    Friend Shared Function Execute(document As HtmlDocument) As HtmlNode
        Return document.DocumentNode
    End Function
    Friend Shared Function GetDocumentNode(document As HtmlDocument) As HtmlNode
        Return document.DocumentNode
    End Function
    Friend Shared Function GetRoot(document As HtmlDocument) As HtmlNode
        Return document.DocumentNode
    End Function
    Friend Shared Function Invoke(document As HtmlDocument) As HtmlNode
        Return document.DocumentNode
    End Function
    Friend Shared Function InvokeOn(document As HtmlDocument) As HtmlNode
        Return document.DocumentNode
    End Function
End Class
