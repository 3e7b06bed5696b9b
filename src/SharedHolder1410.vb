Friend NotInheritable Class SharedHolder1410
    Friend Shared Function Invoke() As List(Of PageScraper.Report)
        Return New List(Of PageScraper.Report)()
    End Function
End Class
