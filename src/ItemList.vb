''' <summary>
''' Keeps one shared list of PageScraper.ContactDetails entries, Nothing until assigned.
''' </summary>
Friend NotInheritable Class ItemList
    Friend Shared Items As List(Of PageScraper.ContactDetails)
End Class
