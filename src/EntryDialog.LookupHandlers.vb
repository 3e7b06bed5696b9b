' These event handlers fill the dialog's editors and lookup lists from database queries and from
' PageScraper tables. LoadOrderDetails copies one queried row into the editors and the radio
' choice, and then applies _yibfId to lookupGroup. LoadGridData rebinds lookupItems according to
' radioSource.SelectedIndex. The two dialog handlers open a DataEntryForm3 and reload a lookup
' list once it closes. On any exception, every handler passes the exception, sender, args and the
' partial table to ErrorReporter and then rethrows it.
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraBars

Partial Public NotInheritable Class EntryDialog
    Inherits XtraForm

    ''' <summary>
    ''' Fills the editors from one stored record, but only when _recordId is above the stored
    ''' threshold. _recordId is appended to the query text, so it must be set before this runs.
    ''' </summary>
    Private Sub LoadOrderDetails(sender As Object, e As EventArgs)
        ' dt is declared before the Try so the catch block can pass on whatever table was
        ' obtained, or Nothing if the query failed.
        Dim dt As DataTable = Nothing
        Try
            If _recordId > EmbeddedData.ReadInt32(59660) Then

                ' Each later read takes a row by a stored index, so if the query returns too few
                ' rows, Rows(...) throws and the load ends through the catch block.
                dt = AppStartup.QueryTable(ResourceStrings2.GetString2(322455) & _recordId, CType(EmbeddedData.ReadInt32(59664), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(59668))
                ' Each guarded column is copied only when it is not DBNull. On a null, the editor
                ' or _yibfId keeps its previous value.
                If (If(dt.Rows(EmbeddedData.ReadInt32(59672)).Item(ResourceStrings2.GetString2(16747)) Is DBNull.Value, 1, 0)) = EmbeddedData.ReadInt32(59676) Then _yibfId = CInt(dt.Rows(EmbeddedData.ReadInt32(59680)).Item(ResourceStrings2.GetString2(16747)))
                ' These two columns have no DBNull check: ToString turns a null into an empty
                ' string, but CDate on DBNull throws.
                txtName.Text = dt.Rows(EmbeddedData.ReadInt32(59684)).Item(ResourceStrings2.GetString2(20632)).ToString()
                spnQuantity.EditValue = CDate(dt.Rows(EmbeddedData.ReadInt32(59688)).Item(ResourceStrings2.GetString2(20593)))
                If (If(dt.Rows(EmbeddedData.ReadInt32(59692)).Item(ResourceStrings2.GetString2(322542)) Is DBNull.Value, 1, 0)) = EmbeddedData.ReadInt32(59696) Then lookupCustomer.EditValue = dt.Rows(EmbeddedData.ReadInt32(59700)).Item(ResourceStrings2.GetString2(322542))
                If (If(dt.Rows(EmbeddedData.ReadInt32(59704)).Item(ResourceStrings2.GetString2(322557)) Is DBNull.Value, 1, 0)) = EmbeddedData.ReadInt32(59708) Then lookupItems.EditValue = dt.Rows(EmbeddedData.ReadInt32(59712)).Item(ResourceStrings2.GetString2(322557))
                ' This line and the one before both write lookupItems.EditValue, so when both
                ' columns hold values, the value assigned here is the one that remains.
                If (If(dt.Rows(EmbeddedData.ReadInt32(59716)).Item(ResourceStrings2.GetString2(322578)) Is DBNull.Value, 1, 0)) = EmbeddedData.ReadInt32(59720) Then lookupItems.EditValue = dt.Rows(EmbeddedData.ReadInt32(59724)).Item(ResourceStrings2.GetString2(322578))
                ' The comparison decides both the radio index and which column fills txtValue, and
                ' LoadGridData appends that same index to its query.
                If StrComp(dt.Rows(EmbeddedData.ReadInt32(59728)).Item(ResourceStrings2.GetString2(321388)).ToString(), ResourceStrings2.GetString2(21255), If(EmbeddedData.ReadInt32(59732) <> 0, CompareMethod.Text, CompareMethod.Binary)) = EmbeddedData.ReadInt32(59736) Then
                    radioSource.SelectedIndex = EmbeddedData.ReadInt32(59740)
                    txtValue.Text = CStr(dt.Rows(EmbeddedData.ReadInt32(59744)).Item(ResourceStrings2.GetString2(321399)))
                Else
                    radioSource.SelectedIndex = EmbeddedData.ReadInt32(59748)
                    txtValue.Text = CStr(dt.Rows(EmbeddedData.ReadInt32(59752)).Item(ResourceStrings2.GetString2(321388)))
                End If

            End If

            ' This runs even when no record was loaded above, so _yibfId may come from an
            ' earlier call.
            If _yibfId > EmbeddedData.ReadInt32(59756) Then
                lookupGroup.EditValue = _yibfId
                lookupGroup.Enabled = EmbeddedData.ReadInt32(59760) <> 0
            End If

        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, dt)
            ' A bare Throw rethrows the same exception with its stack trace after it has been
            ' reported.
            Throw
        End Try
    End Sub

    Private Sub LoadGridData(sender As Object, e As EventArgs)
        Dim dt As DataTable = Nothing
        Try
            ' The query text ends with the current radio index, so each source choice binds a
            ' different table.
            dt = PageScraper.GetTable(ResourceStrings2.GetString2(322595) & radioSource.SelectedIndex)
            lookupItems.Properties.DataSource = dt

        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, dt)
            Throw
        End Try
    End Sub

    Private Sub ShowNewItemDialog(sender As Object, e As EventArgs)
        Dim dt As DataTable = Nothing
        Dim entryForm As DataEntryForm3 = Nothing
        Try
            entryForm = New DataEntryForm3(CType(EmbeddedData.ReadInt32(59764), DataEntryForm3.ActionChoice))
            ' The result is not checked, so the customer list is queried again whether the dialog
            ' was confirmed or cancelled.
            Dim result As DialogResult = entryForm.ShowDialog()
            dt = AppStartup.QueryTable(ResourceStrings2.GetString2(322612), CType(EmbeddedData.ReadInt32(59768), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(59772))
            lookupCustomer.Properties.DataSource = dt

        Catch ex As Exception
            ErrorReporter.HandleDialogError(ex, Me, sender, e, dt, entryForm)
            Throw
        Finally
            ' A form shown with ShowDialog is not disposed when it closes, so this runs on success
            ' and also after the error handler has received the form.
            If entryForm IsNot Nothing Then entryForm.Dispose()
        End Try
    End Sub

    Private Sub ShowItemEditor(sender As Object, e As EventArgs)
        Dim dt As DataTable = Nothing
        Dim entryForm As DataEntryForm3 = Nothing
        Try
            entryForm = New DataEntryForm3(CType(EmbeddedData.ReadInt32(59776), DataEntryForm3.ActionChoice))
            entryForm.ShowDialog()
            ' The list is reloaded from a fixed table name here, not from the radio-indexed name
            ' that LoadGridData uses.
            dt = PageScraper.GetTable(ResourceStrings2.GetString2(322748))
            lookupItems.Properties.DataSource = dt

        Catch ex As Exception
            ErrorReporter.HandleDialogError(ex, Me, sender, e, dt, entryForm)
            Throw
        Finally
            If entryForm IsNot Nothing Then entryForm.Dispose()
        End Try
    End Sub

End Class
