' Button handlers for this form. The save handler asks for confirmation, runs a database command
' keyed by the period id taken from SourceEdit, and exports a summary report. The Add and Edit
' handlers open a modal DataEntryForm2, switch which of the two buttons is visible, and update
' _limit, the value that Add passes to the next form. Each handler wraps its body in a Try whose
' Catch passes the exception and its local state to ErrorReporter and then rethrows.
Partial Public NotInheritable Class MainForm4
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnSaveButtonPressed(sender As Object, e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs)
        Dim periodId As Integer
        Dim previousValue As Integer
        Dim result As Integer
        Dim lastError As Exception = Nothing
        Try
            ' The save goes ahead only when the button returned by the confirmation box differs
            ' from the stored value it is compared with.
            Dim cancelled As Boolean = CInt(MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(341500), CType(EmbeddedData.ReadInt32(66156), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(66160)
            If Not cancelled Then
                Try
                    periodId = InstanceHolder70.Convert2(ProtectedInstanceHolder026.Invoke(SourceEdit, ResourceStrings2.GetString2(20649)))
                    ' SourceEdit's current value is kept so that it can be written back after the
                    ' command has run.
                    previousValue = ValueHolder.Invoke(SourceEdit)
                    ' The command text is a resource string with the period id appended.
                    result = AppStartup.ExecuteCommand(NickelHolder.Invoke(ResourceStrings2.GetString2(341583), InstanceHolder02.Invoke(periodId)), CType(EmbeddedData.ReadInt32(66164), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(66168), "", Nothing, "", DefaultOptions.Value)
                    ' A result below the stored threshold shows a message and returns early, so
                    ' neither the restore nor the export runs.
                    If result < EmbeddedData.ReadInt32(66172) Then
                        Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(341672), CType(EmbeddedData.ReadInt32(66176), MsgBoxStyle), SessionSettings.Value)
                        Exit Sub
                    End If
                    InstanceHolder183.Invoke(SourceEdit, previousValue)
                    ExportSummaryReport()
                Catch ex As Exception
                    ' This inner handler records the error, keeps it in lastError and resets
                    ' shared state without rethrowing, so a failed save does not reach the outer
                    ' handler.
                    InstanceHolder252.SetError(ex)
                    lastError = ex
                    SharedInstanceHolder121.Reset()
                End Try
            End If
        Catch ex As Exception
            ' The outer handler sends the partial state from the save attempt to ErrorReporter, so
            ' reports show how far the save got.
            ErrorReporter.ReportGridError(ex, Me, sender, e, periodId, previousValue, result, lastError)
            Throw
        End Try
    End Sub

    Private Sub OnUydsButtonClick(sender As Object, e As EventArgs)
        Try
            ' The database dialog opens only if ValidateAndSave returns True.
            If ValidateAndSave() Then PageScraper.ShowDatabaseDialog(_ownerId, ResourceStrings2.GetString2(272973), InstanceHolder212.Invoke(Me), EmbeddedData.ReadInt32(66180) <> 0)
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub OnPrintInvoiceClick(sender As Object, e As EventArgs)
        Try
            PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(66184), PageScraper.CellStatus), InstanceHolder02.Invoke(_recordId), InstanceHolder212.Invoke(Me), EmbeddedData.ReadInt32(66188) <> 0)
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub OnAddButtonClick(sender As Object, e As EventArgs)
        Dim entryForm As DataEntryForm2 = Nothing
        Try
            ' A new entry starts from the current _limit, with an empty label and
            ' DateTime.MinValue as its date.
            entryForm = New DataEntryForm2(_limit, ResourceStrings2.GetString2(317719), _recordId, _ownerId, "", DateTime.MinValue)
            Dim shownResult As DialogResult = Falcon.Invoke(entryForm)
            ' Only when the form's result matches the stored value are the button visibilities and
            ' _limit updated.
            If CInt(SharedHolder104.Invoke(entryForm)) = EmbeddedData.ReadInt32(66192) Then
                ProtectedHolder125.SetVisible(AddButton, EmbeddedData.ReadInt32(66196) <> 0)
                ' Edit's visibility is decided by the export permission check instead of a fixed
                ' flag.
                ProtectedHolder125.SetVisible(EditButton, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(66200), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(66204), ExportContext.IconKind)))
                _limit = EmbeddedData.ReadInt32(66208)
            End If
            entryForm.Dispose()
        Catch ex As Exception
            ' entryForm is still Nothing here if the constructor threw.
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, entryForm)
            Throw
        End Try
    End Sub

    Private Sub OnEditButtonClick(sender As Object, e As EventArgs)
        Dim entryForm As DataEntryForm2 = Nothing
        Try
            Dim initialLimit As Integer = EmbeddedData.ReadInt32(66212)
            Dim caption As String = ResourceStrings2.GetString2(317719)
            Dim recordId As Integer = _recordId
            Dim ownerId As Integer = _ownerId
            ' The label combines the active index with a resource suffix.
            Dim label As String = NickelHolder.Invoke(InstanceHolder02.Invoke(_activeIndex), ResourceStrings2.GetString2(341709))
            Dim startDate As DateTime = ThistleHolder.Invoke()
            entryForm = New DataEntryForm2(initialLimit, caption, recordId, ownerId, label, TimestampCapture.Invoke(startDate))
            Dim shownResult As DialogResult = Falcon.Invoke(entryForm)
            If CInt(SharedHolder104.Invoke(entryForm)) = EmbeddedData.ReadInt32(66216) Then
                ' _limit comes from the form's SelectedValue, and the next Add uses this value.
                _limit = InstanceHolder402.Invoke(PhotoHolder085.Invoke(entryForm.SelectedValue))
                ProtectedHolder125.SetVisible(EditButton, EmbeddedData.ReadInt32(66220) <> 0)
                ProtectedHolder125.SetVisible(AddButton, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(66224), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(66228), ExportContext.IconKind)))
            End If
            entryForm.Dispose()
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, entryForm)
            Throw
        End Try
    End Sub

    Private Sub OnRefreshClick(sender As Object, e As EventArgs)
        Try
            OpenNewRecordWindow()
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

End Class
