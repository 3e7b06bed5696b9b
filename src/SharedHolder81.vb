Friend NotInheritable Class SharedHolder81
    Friend Shared Function Read(element As HtmlElement) As String
        Return element.InnerText
    End Function
End Class
