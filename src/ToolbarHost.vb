Friend NotInheritable Class ToolbarHost
    Friend Shared Function CreateElement(document As System.Windows.Forms.HtmlDocument, tagName As String) As HtmlElement
        Return document.CreateElement(tagName)
    End Function
End Class
