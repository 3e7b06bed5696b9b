Friend NotInheritable Class ElementHolder
    Public Shared Function Run(items As List(Of PageScraper.Listing), index As Integer) As PageScraper.Listing
        Return items(index)
    End Function
End Class
