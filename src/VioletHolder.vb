Imports HtmlAgilityPack

Friend NotInheritable Class VioletHolder
    Friend Shared Function GetValue(attribute As HtmlAttribute) As String
        Return attribute.Value
    End Function
    Friend Shared Function Invoke(attribute As HtmlAttribute) As String
        Return attribute.Value
    End Function
End Class
