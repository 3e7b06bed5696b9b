Imports Xunit

<Collection("Session state")>
Public Class ProductionReportFormTests

    <Fact>
    Public Sub ListShowsTheProductionOfTheWholeDaysBetweenTheTwoDates()
        Dim asked As String = Nothing
        Dim rows As New DataTable()
        AppStartup.QueryOverride = Function(sql, parameters)
                                       asked = sql
                                       Return rows
                                   End Function
        Try
            Using form As New ProductionReportForm()
                form.Show()
                form.StartDateEdit.EditValue = New Date(2024, 1, 5, 13, 30, 0)
                form.EndDateEdit.EditValue = New Date(2024, 1, 31, 8, 0, 0)
                form.ListButton.PerformClick()
                Assert.Equal("SELECT * FROM ProductionList WHERE Date >= '20240105 00:00:00' AND Date < '20240201 00:00:00'", asked)
                Assert.Same(rows, form.ReportGrid.DataSource)
            End Using
        Finally
            AppStartup.QueryOverride = Nothing
        End Try
    End Sub
End Class
