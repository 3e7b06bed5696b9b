Imports System.IO
Imports Xunit

<Collection("Session state")>
Public Class PageScraperTests

    <Fact>
    Public Sub ATrayNoticeNotAskedForCountsAsDone()
        Assert.True(PageScraper.SendTrayNotice(False))
    End Sub

    <Fact>
    Public Sub RunGuardedLogsTheFailureUnderTheSessionsDistrictAndArea()
        Dim saved As String = CommandKind.LogFile
        CommandKind.LogFile = Path.GetTempFileName()
        ExportContext.AuthCredentials.District = "Kadıköy"
        ExportContext.AuthCredentials.Area = "Yapı"
        Try
            PageScraper.RunGuarded("Kayıt", "1204", Nothing, New InvalidOperationException("bozuk"))
            Dim log As String = File.ReadAllText(CommandKind.LogFile)
            Assert.Contains("[Kadıköy/Yapı] Kayıt", log)
            Assert.Contains("1204", log)
            Assert.Contains("bozuk", log)
        Finally
            File.Delete(CommandKind.LogFile)
            CommandKind.LogFile = saved
            ExportContext.AuthCredentials.District = Nothing
            ExportContext.AuthCredentials.Area = Nothing
        End Try
    End Sub
End Class
