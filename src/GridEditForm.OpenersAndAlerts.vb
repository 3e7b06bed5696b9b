' Handlers for the main grid, the detail grid and alert popups that open child dialogs. Each
' handler builds a dialog, passes it to Falcon.Invoke, and disposes it once that call returns.
' After dialogs that can change data, PageScraper reloads the matching grid using the form's
' _recordId. An alert button asks for confirmation before it runs a database command, then reports
' when the affected row count is below a stored threshold. The image handler and the detail-grid
' handler show any exception as a critical message.
Imports DevExpress.XtraBars.Alerter

Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Shows the row's stored photo when the column check passes, and otherwise opens image import.
    ''' Any exception is shown to the user, and a failure leaves the grid as it was.
    ''' </summary>
    Private Sub ShowImageClick(sender As Object, e As EventArgs)
        Try
            ' code is a slice of the focused main-grid cell's text. The start and length of the
            ' slice come from two stored integers.
            Dim code As String = StringSlicer.Invoke(PhotoHolder080.Invoke(ProtectedInstanceHolder026.Invoke(MainGridView, StringTable.GetString(85702))), EmbeddedData.ReadInt32(113328), EmbeddedData.ReadInt32(113332))
            ' recordNo is computed from the same cell text and code. It is only read when the
            ' import dialog is opened.
            Dim recordNo As Integer = InstanceHolder402.Execute(TypeHolder78.Invoke(PhotoHolder080.Invoke(ProtectedInstanceHolder026.Invoke(MainGridView, StringTable.GetString(85702))), code, ""))
            ' This test on the photo column decides which dialog opens: the photo viewer or the
            ' import dialog.
            Dim result As Boolean = SharedHolder048.Execute(SlotHolder025.Invoke(PhotoHolder102.Invoke(MainGridView)), StringTable.GetString(85717), EmbeddedData.ReadInt32(113336) <> 0) = EmbeddedData.ReadInt32(113340)
            If result Then
                ' The photo bytes are read from the same column that was tested, so the viewer
                ' only opens when that check passed.
                Dim photo As Image = ImageCaster.Cast(AccessFlags.Apply(ByteArrayCaster.Cast(ProtectedInstanceHolder026.Invoke(MainGridView, StringTable.GetString(85717)))))
                Dim photoForm As PhotoPickerForm = New PhotoPickerForm(photo, EmbeddedData.ReadInt32(113344) <> 0)
                ProtectedHolder125.SetVisible(photoForm.ImageBox, EmbeddedData.ReadInt32(113348) <> 0)
                Falcon.Invoke(photoForm)
                photoForm.Dispose()
                ' photo is disposed only after photoForm is disposed, so the image stays usable
                ' for as long as the dialog is shown.
                If photo IsNot Nothing Then photo.Dispose()
            Else
                Dim importForm As ImageImportForm = New ImageImportForm(recordNo, EmbeddedData.ReadInt32(113352))
                Falcon.Invoke(importForm)
                ' result is reused here. It is true when the import dialog's outcome equals either
                ' of two stored values. Because Or does not short-circuit, SharedHolder104 is
                ' called twice.
                result = SharedHolder104.Invoke(importForm) = EmbeddedData.ReadInt32(113356) Or SharedHolder104.Invoke(importForm) = EmbeddedData.ReadInt32(113360)
                importForm.Dispose()
                If result Then
                    ' The grid is reloaded only after a matching import outcome, so cancelling the
                    ' dialog leaves the current rows untouched.
                    PageScraper.LoadRecordsByDate(MainGridControl, EmbeddedData.ReadInt32(113364) <> 0, _recordId, Date.MinValue, EmbeddedData.ReadInt32(113368) <> 0)
                End If
            End If
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub

    ''' <summary>
    ''' There is no Try block here, so an error from the dialog or the reload reaches the caller.
    ''' The detail grid is reloaded every time the dialog closes.
    ''' </summary>
    Private Sub OpenRecordClick(sender As Object, e As EventArgs)
        Dim reportForm As SampleReportForm = New SampleReportForm(EmbeddedData.ReadInt32(113372), _recordId)
        Falcon.Invoke(reportForm)
        reportForm.Dispose()
        PageScraper.LoadRecords(DetailGridControl, _recordId, EmbeddedData.ReadInt32(113376))
    End Sub

    ''' <summary>
    ''' If the detail row passes the column check and its entry column is not null, the data-entry
    ''' dialog opens and the handler returns without reloading. Otherwise the report dialog opens
    ''' and the detail grid is reloaded.
    ''' </summary>
    Private Sub CheckAndOpenRecordClick(sender As Object, e As EventArgs)
        Try
            If SharedHolder048.Execute(PhotoHolder080.Invoke(ProtectedInstanceHolder026.Invoke(DetailGridView, StringTable.GetString(54795))), StringTable.GetString(140730), EmbeddedData.ReadInt32(113380) <> 0) = EmbeddedData.ReadInt32(113384) Then
                ' The null test is turned into 1 or 0 so that it can be compared with a stored
                ' integer.
                If If(ProtectedInstanceHolder026.Invoke(DetailGridView, StringTable.GetString(184710)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(113388) Then
                    Dim entryId As Integer = InstanceHolder70.Convert2(ProtectedInstanceHolder026.Invoke(DetailGridView, StringTable.GetString(184710)))
                    Dim entryForm As DataEntryForm = New DataEntryForm(entryId, EmbeddedData.ReadInt32(113392))
                    Falcon.Invoke(entryForm)
                    entryForm.Dispose()
                    Exit Sub
                End If
            End If
            ' The report dialog is keyed by a different column than the entry id, and it is paired
            ' with the form's _recordId.
            Dim reportForm As SampleReportForm = New SampleReportForm(InstanceHolder70.Convert2(ProtectedInstanceHolder026.Invoke(DetailGridView, StringTable.GetString(20649))), _recordId)
            Falcon.Invoke(reportForm)
            reportForm.Dispose()
            PageScraper.LoadRecords(DetailGridControl, _recordId, EmbeddedData.ReadInt32(113396))
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub

    Private Sub AlertClick(sender As Object, e As AlertClickEventArgs)
        ' The note id comes from the clicked alert's own data, not from any grid row.
        Dim noteForm As NoteEditForm = New NoteEditForm(InstanceHolder70.Convert2(InstanceHolder703.Invoke(SlotHolder093.Invoke(e))), EmbeddedData.ReadInt32(113400))
        Falcon.Invoke(noteForm)
        noteForm.Dispose()
    End Sub

    Private Sub AlertButtonClick(sender As Object, e As AlertButtonClickEventArgs)
        Dim affected As Integer
        Dim buttonName As String = AlertButtonArgsReader.Invoke(e)
        ' Only a button whose name matches the stored string goes on to the confirmation and the
        ' command.
        If SharedHolder048.Execute(buttonName, StringTable.GetString(424103), EmbeddedData.ReadInt32(113404) <> 0) = EmbeddedData.ReadInt32(113408) Then
            ' When the user's answer equals the stored value, the handler stops before running any
            ' command.
            Dim flag As Boolean = MessageBoxHelper.ShowMessage(NickelHolder.Execute(SharedHolder085.Invoke(SlotHolder093.Invoke(e)), StringTable.GetString(428372)), CType(EmbeddedData.ReadInt32(113412), MsgBoxStyle), SessionSettings.Value) = EmbeddedData.ReadInt32(113416)
            If flag Then
                Exit Sub
            End If
            ' The command text is built from a stored string plus the alert's value, and it runs
            ' through AppStartup.ExecuteCommand.
            affected = AppStartup.ExecuteCommand(DefaultHolder55.Execute(InstanceHolder162.Execute(StringTable.GetString(428548), InstanceHolder703.Invoke(SlotHolder093.Invoke(e)))), CType(EmbeddedData.ReadInt32(113420), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(113424), "", Nothing, "", DefaultOptions.Value)
            ' A row count below the stored threshold triggers the warning message below.
            flag = affected < EmbeddedData.ReadInt32(113428)
            If flag Then
                MessageBoxHelper.ShowMessage(StringTable.GetString(403271), CType(EmbeddedData.ReadInt32(113432), MsgBoxStyle), SessionSettings.Value)
            End If
        End If
    End Sub

End Class
