Friend NotInheritable Class MeasureUnits
    Public Shared Function CreateList() As List(Of PageScraper.ContactDetails)
        Return New List(Of PageScraper.ContactDetails)()
    End Function
End Class
