Imports Xunit

Public Class CommandKindTests

    <Fact>
    Public Sub DateFilterCoversWholeDaysFromStartToEndAfterTheCallersLeadIn()
        Dim sql As String = "SELECT * FROM ProductionList" & CommandKind.DateFilter("Date", New Date(2024, 1, 5, 13, 30, 0), New Date(2024, 1, 31, 8, 0, 0), True, " WHERE ")
        Assert.Equal("SELECT * FROM ProductionList WHERE Date >= '20240105 00:00:00' AND Date < '20240201 00:00:00'", sql)
    End Sub

    <Fact>
    Public Sub DateFilterKeepsTimesAndLeavesOutAnOpenBound()
        Assert.Equal("TAR >= '20240105 13:30:00' AND TAR <= '20240131 08:00:00'",
                     CommandKind.DateFilter("TAR", New Date(2024, 1, 5, 13, 30, 0), New Date(2024, 1, 31, 8, 0, 0), False, ""))
        Assert.Equal("TAR >= '20240105 00:00:00'", CommandKind.AdjustDate("TAR", New Date(2024, 1, 5), Date.MinValue, True, ""))
    End Sub

    <Fact>
    Public Sub ExtractBetweenFindsTheTextBetweenTwoMarkers()
        Assert.Equal("42", CommandKind.ExtractBetween("<b>ID=42;</b>", "id=", ";", 1, True, "", False))
        Assert.Equal("", CommandKind.ExtractBetween("<b>ID=42;</b>", "id=", ";", 1, False, "", False))
        Assert.Equal("id=42;", AccessFlags.ExtractText("<b>id=42;</b>", "id=", ";", 1, True, "", True))
    End Sub
End Class
