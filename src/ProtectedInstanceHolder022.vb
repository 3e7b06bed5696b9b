Friend NotInheritable Class ProtectedInstanceHolder022
    Public Shared Function Invoke(element As HtmlElement, attributeName As String) As String
        Return element.GetAttribute(attributeName)
    End Function
End Class
