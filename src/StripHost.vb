Imports HtmlAgilityPack

Friend NotInheritable Class StripHost
    Friend Shared Sub Apply(document As HtmlDocument, html As String)
        document.LoadHtml(html)
    End Sub
    Friend Shared Sub [Call](document As HtmlDocument, html As String)
        document.LoadHtml(html)
    End Sub
    Friend Shared Sub Execute(document As HtmlDocument, html As String)
        document.LoadHtml(html)
    End Sub
    Friend Shared Sub Invoke(document As HtmlDocument, html As String)
        document.LoadHtml(html)
    End Sub
    Friend Shared Sub InvokeOn(document As HtmlDocument, html As String)
        document.LoadHtml(html)
    End Sub
    Friend Shared Sub Load(document As HtmlDocument, html As String)
        document.LoadHtml(html)
    End Sub
    Friend Shared Sub LoadHtml(document As HtmlDocument, html As String)
        document.LoadHtml(html)
    End Sub
    Friend Shared Sub Run(document As HtmlDocument, html As String)
        document.LoadHtml(html)
    End Sub
End Class
