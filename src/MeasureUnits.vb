Friend NotInheritable Class MeasureUnits
    Public Shared Function CreateList() As List(Of HtmlAgilityPack.HtmlNode)
        Return New List(Of HtmlAgilityPack.HtmlNode)()
    End Function
End Class
