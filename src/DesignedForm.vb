Partial Public NotInheritable Class DesignedForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnFormLoad(ByVal e As Object, ByVal o As EventArgs)
        Try
        Catch ex As Exception : ExceptionReporter.LogClosingException(ex, Me, e, o)
            Throw
        End Try
    End Sub
    Private Sub OnFormShown(ByVal e As Object, ByVal o As EventArgs)
        Try
            BuildingReportSender.SubmitReport(Me)
        Catch ex As Exception : ExceptionReporter.LogClosingException(ex, Me, e, o)
            ' Bare Throw keeps the original stack trace, so the failure still reaches callers
            ' after being logged.
            Throw
        End Try
    End Sub
End Class
