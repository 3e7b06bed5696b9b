Friend NotInheritable Class InstanceHolder652
    Public Shared Function GetElementsByTagName(document As HtmlDocument, tagName As String) As HtmlElementCollection
        Return document.GetElementsByTagName(tagName)
    End Function
End Class
