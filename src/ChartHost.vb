Friend NotInheritable Class ChartHost
    Public Shared Function Count(sessions As List(Of PageScraper.SessionInfo)) As Integer
        Return sessions.Count
    End Function
End Class
