Imports Xunit

Public Class CommandKindTests

    <Fact>
    Public Sub DateFilterCoversWholeDaysFromStartToEnd()
        Dim sql As String = CommandKind.DateFilter("TAR", New Date(2024, 1, 5, 13, 30, 0), New Date(2024, 1, 31, 8, 0, 0), True, "yyyy-MM-dd")
        Assert.Equal("TAR >= '2024-01-05' AND TAR < '2024-02-01'", sql)
    End Sub

    <Fact>
    Public Sub DateFilterKeepsTimesAndLeavesOutAnOpenBound()
        Assert.Equal("TAR >= '20240105 13:30:00' AND TAR <= '20240131 08:00:00'",
                     CommandKind.DateFilter("TAR", New Date(2024, 1, 5, 13, 30, 0), New Date(2024, 1, 31, 8, 0, 0), False, ""))
        Assert.Equal("TAR >= '20240105 00:00:00'", CommandKind.AdjustDate("TAR", New Date(2024, 1, 5), Date.MinValue, True, ""))
    End Sub

    <Fact>
    Public Sub AccessFlagsIsTheSameServiceUnderItsOtherName()
        Assert.Equal(GetType(CommandKind.DbConnection), GetType(AccessFlags.DbConnection))
        Assert.Equal(CommandKind.DateFilter("D", New Date(2024, 3, 1), New Date(2024, 3, 2), True, "yyyy-MM-dd"),
                     AccessFlags.BuildPeriodFilter("D", New Date(2024, 3, 1), New Date(2024, 3, 2), True, "yyyy-MM-dd"))
    End Sub

    <Fact>
    Public Sub ExtractBetweenFindsTheTextBetweenTwoMarkers()
        Assert.Equal("42", CommandKind.ExtractBetween("<b>ID=42;</b>", "id=", ";", 1, True, "", False))
        Assert.Equal("", CommandKind.ExtractBetween("<b>ID=42;</b>", "id=", ";", 1, False, "", False))
        Assert.Equal("id=42;", AccessFlags.ExtractText("<b>id=42;</b>", "id=", ";", 1, True, "", True))
    End Sub
End Class
