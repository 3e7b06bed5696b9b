Friend NotInheritable Class SharedHolder1372
    Friend Shared Function Run() As List(Of PageScraper.Listing)
        Return New List(Of PageScraper.Listing)()
    End Function
End Class
