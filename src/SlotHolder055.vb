Friend NotInheritable Class SlotHolder055
    Friend Shared Function GetAttribute(element As HtmlElement, name As String) As String
        Return element.GetAttribute(name)
    End Function
End Class
