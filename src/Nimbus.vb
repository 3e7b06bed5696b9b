Friend NotInheritable Class Nimbus
    Public Shared Sub SetText(element As HtmlElement, text As String)
        element.InnerText = text
    End Sub
End Class
