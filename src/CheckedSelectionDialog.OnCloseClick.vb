' Closes this dialog through SharedHolder042 when close is clicked, logging any failure before
' rethrowing it.
Partial Public NotInheritable Class CheckedSelectionDialog
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnCloseClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            SharedHolder042.CloseForm(Me)
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            ' A bare Throw keeps the original stack trace.
            Throw
        End Try
    End Sub

End Class
