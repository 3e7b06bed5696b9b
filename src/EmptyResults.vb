Friend NotInheritable Class EmptyResults
    Public Shared ReadOnly Value As List(Of PageScraper.Listing)
End Class
