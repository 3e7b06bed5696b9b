' Loads the data behind each section of the form's accordion when a section is expanded, and keeps
' the task list and a stored total up to date as the user edits. Expanding an element passes it to
' LoadGridData, which fills the grid for that element and then writes a tag on it, so the tag
' check at entry can skip reloading on later expansions. ReloadData queries tasks by owner and is
' reused after the edit dialogs close. Edits to SummaryView all lead to ExportSummaryReport, which
' recomputes the column total, writes it to the database by command, and then copies it into the
' progress grid.
Partial Public NotInheritable Class MainForm4
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' When called with no element, the name check below decides whether it exits. Any exception is
    ''' shown as a critical message rather than being passed on.
    ''' </summary>
    Private Sub LoadGridData(Optional e As DevExpress.XtraBars.Navigation.AccordionControlElement = Nothing)

        Dim table As DataTable

        Try

            ' Exits when the element's name compares to empty under a stored flag and the result
            ' equals a stored value.
            If SharedHolder048.CompareStrings(Yew.GetName(e), "", EmbeddedData.ReadInt32(65932) <> 0) = EmbeddedData.ReadInt32(65936) Then Exit Sub

            ' Loads only when both the tag comparison and the expanded state hold. The tag written
            ' at the end of this block feeds the tag comparison on later calls.
            If PhotoHolder073.ToBoolean(SharedHolder792.AndObject(Hazel.CompareValues(TypeHolder22.GetTag(e), "", EmbeddedData.ReadInt32(65940) <> 0), SharedHolder1003.IsExpanded(e))) Then

                ' Each branch below matches the element by name against one known accordion
                ' element, so more than one branch would run only if two elements had the same
                ' name.
                If SharedHolder048.CompareStrings(Yew.GetName(e), Yew.GetName(TasksElement), EmbeddedData.ReadInt32(65944) <> 0) = EmbeddedData.ReadInt32(65948) Then ReloadData()

                If SharedHolder048.CompareStrings(Yew.GetName(e), Yew.GetName(DeductionsElement), EmbeddedData.ReadInt32(65952) <> 0) = EmbeddedData.ReadInt32(65956) Then
                    ' The query text is stored text, then the record id, then more stored text.
                    ' The resulting table becomes the deductions grid's source.
                    table = AppStartup.QueryTable(TextFormatter.Concat(ResourceStrings2.GetString2(340336), InstanceHolder02.NumberToText(_recordId), ResourceStrings2.GetString2(340810)), CType(EmbeddedData.ReadInt32(65960), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(65964))
                    InstanceHolder013.SetDataSource(DeductionsGrid, table)
                    ' Five stored flags, a stored text and a scroll-bar mode set up the view only
                    ' after its data is bound.
                    AccessChecker.ConfigureGridView(DeductionsView, EmbeddedData.ReadInt32(65968) <> 0, EmbeddedData.ReadInt32(65972) <> 0, EmbeddedData.ReadInt32(65976) <> 0, EmbeddedData.ReadInt32(65980) <> 0, EmbeddedData.ReadInt32(65984) <> 0, ResourceStrings2.GetString2(340861), CType(EmbeddedData.ReadInt32(65988), DevExpress.XtraGrid.Views.Base.ScrollVisibility))
                End If

                If SharedHolder048.CompareStrings(Yew.GetName(e), Yew.GetName(DatesElement), EmbeddedData.ReadInt32(65992) <> 0) = EmbeddedData.ReadInt32(65996) Then
                    Dim gridResult As Object = PageScraper.LoadVerticalGridData(DatesGrid, _recordId)
                End If

                ' Reloads the other-deductions grid, passing a stored flag.
                If SharedHolder048.CompareStrings(Yew.GetName(e), Yew.GetName(LabCariElement), EmbeddedData.ReadInt32(66000) <> 0) = EmbeddedData.ReadInt32(66004) Then PageScraper.ReloadListGrid(OtherDeductionsGrid, EmbeddedData.ReadInt32(66008) <> 0)

                ' Fills the extra-info grid using the record and owner ids, the form's text,
                ' check, combo, note and date editors, and a stored text.
                If SharedHolder048.CompareStrings(Yew.GetName(e), Yew.GetName(ExtraInfoElement), EmbeddedData.ReadInt32(66012) <> 0) = EmbeddedData.ReadInt32(66016) Then PageScraper.PopulateGrid(ExtraInfoGrid, _recordId, GridTextRepository, GridCheckRepository, GridComboRepository, GridNoteRepository, GridDateRepository, ResourceStrings2.GetString2(55478), _ownerId)

                ' Writes a stored text into the element's tag after the grid for that element has
                ' loaded.
                TopazHolder.SetTag(e, ResourceStrings2.GetString2(21258))

            End If

        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try

    End Sub

    ''' <summary>
    ''' Calls LoadGridData for the element whose state changed, unless that element's name passes
    ''' the empty-name check.
    ''' </summary>
    Private Sub OnExpandStateChanged(sender As Object, e As DevExpress.XtraBars.Navigation.ExpandStateChangedEventArgs)

        If SharedHolder048.CompareStrings(Yew.GetName(EddyHolder.GetElement(e)), "", EmbeddedData.ReadInt32(66020) <> 0) = EmbeddedData.ReadInt32(66024) Then Exit Sub

        LoadGridData(EddyHolder.GetElement(e))

    End Sub

    ''' <summary>
    ''' Opens the entry dialog in a stored mode for the current record and owner. It passes the
    ''' current time and a text built from IdRow's value plus a stored suffix.
    ''' </summary>
    Private Sub OpenEditDialog(sender As Object, e As EventArgs)

        Dim dialog As New DataEntryForm2(EmbeddedData.ReadInt32(66028), ResourceStrings2.GetString2(317719), _recordId, _ownerId, DefaultHolder55.ToText(InstanceHolder162.ConcatObject(InstanceHolder63.GetValue(SharedHolder014.GetProperties(IdRow)), ResourceStrings2.GetString2(340904))), ThistleHolder.GetNow())
        Dim result As DialogResult = Falcon.ShowModal(dialog)
        ' Tasks are reloaded only for one stored dialog result, and the dialog is disposed here
        ' after it closes.
        If SharedHolder104.GetDialogResult(dialog) = EmbeddedData.ReadInt32(66032) Then
            ReloadData()
        End If
        dialog.Dispose()

    End Sub

    ''' <summary>
    ''' Queries the tasks for _ownerId and picks a case by row count.
    ''' </summary>
    Private Sub ReloadData()

        Dim table As DataTable = AppStartup.QueryTable(NickelHolder.Concat(ResourceStrings2.GetString2(340945), InstanceHolder02.NumberToText(_ownerId)), CType(EmbeddedData.ReadInt32(66036), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(66040))

        ' In this branch only the New Task button's visibility changes, from a permission check,
        ' and the grid keeps its previous source.
        If PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(66044) Then
            ProtectedHolder125.SetVisible(NewTaskButton, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(66048), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(66052), ExportContext.IconKind)))
        ElseIf PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(66056) Then
            ProtectedHolder125.SetVisible(NewTaskButton, EmbeddedData.ReadInt32(66060) <> 0)
            InstanceHolder013.SetDataSource(TasksGrid, table)
        End If

    End Sub

    Private Sub ShowConfirmAndReload(sender As Object, e As EventArgs)

        Dim dialog As DataEntryForm2

        Try
            ' Builds the dialog from the focused task row's value in a stored column, converted to
            ' the dialog's key, with stored numbers and MinValue as the date.
            dialog = New DataEntryForm2(InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetFocusedCellValue(TasksView, ResourceStrings2.GetString2(20649))), "", EmbeddedData.ReadInt32(66064), EmbeddedData.ReadInt32(66068), "", DateTime.MinValue)
            Dim result As DialogResult = Falcon.ShowModal(dialog)
            ' Either of two stored dialog results triggers a task reload.
            If SharedHolder104.GetDialogResult(dialog) = EmbeddedData.ReadInt32(66072) Or SharedHolder104.GetDialogResult(dialog) = EmbeddedData.ReadInt32(66076) Then
                ReloadData()
            End If
            dialog.Dispose()
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try

    End Sub

    Private Sub OnNavButtonClick(sender As Object, e As DevExpress.XtraBars.Docking2010.BaseButtonEventArgs)

        ' Opens the main context menu for MainGroup at that group's location.
        InstanceHolder372.ShowMenu(MainContextMenu, MainGroup, PhotoHolder035.GetLocation(MainGroup))

    End Sub

    Private Sub OnCellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)

        ' Only edits to the column whose name matches a stored name recompute the total.
        If SharedHolder048.CompareStrings(SlotHolder025.GetFieldName(SharedInstanceHolder082.GetColumn(e)), ResourceStrings2.GetString2(321294), EmbeddedData.ReadInt32(66080) <> 0) = EmbeddedData.ReadInt32(66084) Then
            ExportSummaryReport()
        End If

    End Sub

    Private Sub OnRowDeleted(sender As Object, e As DevExpress.Data.RowDeletedEventArgs)

        ExportSummaryReport()

    End Sub

    ''' <summary>
    ''' Recomputes the total only for one stored row handle. Exceptions are dropped here without a
    ''' message, while ExportSummaryReport still shows its own.
    ''' </summary>
    Private Sub OnRowObjectChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.RowObjectEventArgs)

        Try
            If InstanceHolder772.GetRowHandle(e) = EmbeddedData.ReadInt32(66088) Then
                ExportSummaryReport()
            End If
        Catch ex As Exception
        End Try

    End Sub

    Private Sub OnValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)

        ' The validator receives the row event together with _recordId and _activeIndex, and
        ' returns a message.
        Dim message As String = GridRowValidator.ValidateRowKey(sender, e, _recordId, _activeIndex)

        ' The message comparison becomes 1 or 0, and that is compared with a stored value. When
        ' they match, the message is shown on the row and its validity is set from a stored flag.
        If If(SharedHolder048.CompareStrings(message, "", EmbeddedData.ReadInt32(66092) <> 0) = EmbeddedData.ReadInt32(66096), 1, 0) = EmbeddedData.ReadInt32(66100) Then
            SharedHolder128.SetErrorText(e, message)
            InstanceHolder303.SetValid(e, EmbeddedData.ReadInt32(66104) <> 0)
        End If

    End Sub

    ''' <summary>
    ''' Runs after every cell change in the totalled column, every row deletion and some row-object
    ''' changes, so each edit rewrites the stored total. Any exception is shown to the user in a
    ''' message.
    ''' </summary>
    Private Sub ExportSummaryReport()

        Dim affected As Integer
        Dim total As Decimal

        Try
            ' The total summary is refreshed first so the value read next reflects the latest
            ' edits.
            SingletonHolder45.UpdateTotalSummary(SummaryView)
            ' Reads the summary value of the column with the stored name and converts it to a
            ' Decimal.
            total = SharedHolder812.ToNumber(InstanceHolder124.GetSummaryValue(SharedInstanceHolder147.GetSummaryItem(SharedHolder068.Find(ColumnCollectionGetter.GetColumns(SummaryView), ResourceStrings2.GetString2(321294)))))

            ' The array size and the six indices are read separately. If they disagree, the
            ' assignments throw, the catch reports it, and nothing is saved.
            Dim parts As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(66108))
            parts(EmbeddedData.ReadInt32(66112)) = ResourceStrings2.GetString2(341237)
            ' The total is formatted, and one stored substring in it is replaced by another before
            ' it goes into the command text.
            parts(EmbeddedData.ReadInt32(66116)) = TypeHolder78.ReplaceText(SharedHolder072.FormatDecimal(total), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
            parts(EmbeddedData.ReadInt32(66120)) = ResourceStrings2.GetString2(122180)
            parts(EmbeddedData.ReadInt32(66124)) = InstanceHolder02.NumberToText(_recordId)
            parts(EmbeddedData.ReadInt32(66128)) = ResourceStrings2.GetString2(120604)
            parts(EmbeddedData.ReadInt32(66132)) = InstanceHolder02.NumberToText(_activeIndex)

            ' Runs the joined command and returns the number of affected rows.
            affected = AppStartup.ExecuteCommand(Cobalt.ConcatAll(parts), CType(EmbeddedData.ReadInt32(66136), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(66140), "", Nothing, "", DefaultOptions.Empty)

            ' Below a stored count, a stored warning is shown and the progress grid is left
            ' unchanged.
            If affected < EmbeddedData.ReadInt32(66144) Then
                Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(341322), CType(EmbeddedData.ReadInt32(66148), MsgBoxStyle), SessionSettings.Value)
                Exit Sub
            End If

            ' Copies the same total into a stored column of ProgressTotalRow, so the grid shows
            ' what was just written.
            HelpHost.SetCellValue(ProgressInfoGrid, ProgressTotalRow, EmbeddedData.ReadInt32(66152), total)

        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try

    End Sub
End Class
