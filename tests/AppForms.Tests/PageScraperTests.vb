Imports Xunit

Public Class PageScraperTests

    <Fact>
    Public Sub ATrayNoticeNotAskedForCountsAsDone()
        Assert.True(PageScraper.SendTrayNotice(False))
    End Sub
End Class
