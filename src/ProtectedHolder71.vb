Friend NotInheritable Class ProtectedHolder71
    Public Shared Function Invoke(document As HtmlAgilityPack.HtmlDocument, id As String) As HtmlAgilityPack.HtmlNode
        Return document.GetElementbyId(id)
    End Function
    Public Shared Function GetElementById(document As HtmlAgilityPack.HtmlDocument, id As String) As HtmlAgilityPack.HtmlNode
        Return document.GetElementbyId(id)
    End Function
End Class
