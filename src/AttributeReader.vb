Friend NotInheritable Class AttributeReader
    Public Shared Function Invoke(attributes As HtmlAgilityPack.HtmlAttributeCollection, name As String) As HtmlAgilityPack.HtmlAttribute
        Return attributes(name)
    End Function
    Public Shared Function GetAttribute(attributes As HtmlAgilityPack.HtmlAttributeCollection, name As String) As HtmlAgilityPack.HtmlAttribute
        Return attributes(name)
    End Function
End Class
