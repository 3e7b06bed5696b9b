Friend NotInheritable Class TypeHolder88
    Friend Shared Function NewActionList() As List(Of PageScraper.ActionItem)
        Return New List(Of PageScraper.ActionItem)()
    End Function
End Class
