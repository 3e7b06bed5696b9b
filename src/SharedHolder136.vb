Friend NotInheritable Class SharedHolder136
    Friend Shared Sub Apply(list As List(Of PageScraper.ImportRow), item As PageScraper.ImportRow)
        list.Add(item)
    End Sub
End Class
