' Handles the load, shown and closed events; each handler wraps its work in Try, reports any
' exception through ErrorReporter, then rethrows it. Load turns the program name into a record id
' for WriteReport.
Imports DevExpress.XtraGrid
Partial Public NotInheritable Class SpreadsheetRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Enum ActionMode As Integer
        First = 1
        Second = 2
        Third = 6
        Fourth = 7
        ''' <summary>
        ''' Edit shares the value 2 with Second, so the two names compare equal.
        ''' </summary>
        Edit = Second
    End Enum

    Private Sub HandleLoad(sender As Object, e As System.EventArgs)
        ' Declared outside Try so the catch can report it; it stays 0 if the lookup throws.
        Dim recordId As Integer
        Try
            recordId = InstanceHolder70.Convert2(ProtectedInstanceHolder007.GetValue(_GlobalData.ProgramName))
            WriteReport(recordId)
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, recordId)
            Throw
        End Try
    End Sub
    Private Sub HandleFormClosed(sender As System.Object, e As System.EventArgs)
        Try
            ShowStartupMessage()

        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub
    Private Sub HandleFormShown(sender As System.Object, e As System.EventArgs)
        Try
            ShowStartupMessage()

        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

End Class
