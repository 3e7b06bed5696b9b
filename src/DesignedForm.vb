' When shown, the form passes itself to BuildingReportSender; an exception in either handler goes
' to ExceptionReporter with the form, sender and event arguments, then is rethrown.
Partial Public NotInheritable Class DesignedForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As EventArgs)
        Try
        Catch ex As Exception : ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub
    Private Sub OnFormShown(ByVal sender As Object, ByVal e As EventArgs)
        Try
            BuildingReportSender.SubmitReport(Me)
        Catch ex As Exception : ExceptionReporter.LogClosingException(ex, Me, sender, e)
            ' A bare Throw rethrows the same exception and keeps its original stack trace after
            ' logging.
            Throw
        End Try
    End Sub
End Class
