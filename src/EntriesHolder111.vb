Friend NotInheritable Class EntriesHolder111
    Public Shared ReadOnly Entries As List(Of PageScraper.ImportRow)
End Class
