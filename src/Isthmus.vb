Friend NotInheritable Class Isthmus
    Public Shared Function ItemAt(elements As HtmlElementCollection, index As Integer) As HtmlElement
        Return elements(index)
    End Function
End Class
