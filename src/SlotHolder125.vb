Friend NotInheritable Class SlotHolder125
    Friend Shared Sub AppendChild(parent As HtmlElement, child As HtmlElement)
        parent.AppendChild(child)
    End Sub
End Class
