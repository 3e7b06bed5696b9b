' Fills the grid edit form's tab pages with data as the tab control switches to them, and handles
' a few button clicks. LoadTabContent compares the text of the page being opened with the text of
' each known tab. On the first match it passes that tab's grid and the current _recordId to a
' loader, which is usually a PageScraper method or LoadRecordGrid. Each branch then sets a value
' on the page through InstanceHolder862 with one shared string. The reset handler clears that
' value on tabGroups before calling ReloadRecords. Any exception raised while loading is caught
' and dropped without a message.
Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Two guards run before any grid is touched. First, the method returns when _recordId equals a
    ''' stored number. Second, it goes on only when the value read from the page matches a stored
    ''' string. After that, the If/ElseIf chain tests tabs in a fixed order and stops at the first
    ''' match. So if two tabs had the same text, the earlier branch would always run. A page whose
    ''' text matches no known tab is left unchanged.
    ''' </summary>
    Private Sub LoadTabContent(page As DevExpress.XtraTab.XtraTabPage)
        Try
            ' This exit comes before the Try body does any work, so no loader or page value is
            ' touched.
            If _recordId = EmbeddedData.ReadInt32(112296) Then Exit Sub
            If EqualityChecker.Check(ObjectReader.Read(page), StringTable.GetString(96393), EmbeddedData.ReadInt32(112300) <> 0) Then
                ' The page text is read once here and reused for every comparison below, instead
                ' of being read again for each tab.
                Dim pageText As String = SharedInstanceHolder040.GetText(page)
                ' Compare takes a flag read from stored data, and its result must equal a stored
                ' value for the branch to run. Every later branch uses the same pattern with its
                ' own stored pair.
                If SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabSummary), EmbeddedData.ReadInt32(112304) <> 0) = EmbeddedData.ReadInt32(112308) Then
                    PageScraper.BuildGridSummary(grdSummary, _recordId)
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabExport), EmbeddedData.ReadInt32(112312) <> 0) = EmbeddedData.ReadInt32(112316) Then
                    PageScraper.ExportGridData(grdExport, _recordId)
                    ' In this branch the page value is set before the detail and query grids are
                    ' filled. If one of the later calls throws, the page has already been given
                    ' its value.
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                    _dataTable = DraftTableFactory.Create()
                    ' The table loaded here with an empty argument is kept in _dataTable and bound
                    ' to the detail grid.
                    _dataTable = PageScraper.LoadDataTable("")
                    InstanceHolder453.SetSource(grdExportDetail, _dataTable)
                    ' The column format and the host value are applied only after the grid has
                    ' been given its data source.
                    ColumnFormatSetter.Apply(grdExportDetail, StringTable.GetString(20632))
                    TargetHost.SetValue(grdExportDetail, StringTable.GetString(20649))
                    ' A second, separate query fills grdExportQuery. Its command kind and last
                    ' argument come from stored numbers.
                    Dim dt As DataTable = AppStartup.QueryTable(StringTable.GetString(343949), CType(EmbeddedData.ReadInt32(112320), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(112324))
                    InstanceHolder453.SetSource(grdExportQuery, dt)
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabProperties), EmbeddedData.ReadInt32(112328) <> 0) = EmbeddedData.ReadInt32(112332) Then
                    ' The property grid receives five repository editor items, a stored string and
                    ' a stored number along with the record id.
                    PageScraper.PopulateGrid(vgrdProperties, _recordId, riTextEdit, riCheckEdit, riComboBox, riTextEditAlt, riDateEdit, StringTable.GetString(55472), EmbeddedData.ReadInt32(112336))
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabHeaders), EmbeddedData.ReadInt32(112340) <> 0) = EmbeddedData.ReadInt32(112344) Then
                    PageScraper.LoadGridHeaders(grdHeaders, _recordId)
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabColumns), EmbeddedData.ReadInt32(112348) <> 0) = EmbeddedData.ReadInt32(112352) Then
                    PageScraper.LoadGridColumns(grdColumns, _recordId)
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabByDate), EmbeddedData.ReadInt32(112376) <> 0) = EmbeddedData.ReadInt32(112380) Then
                    ' Both by-date tabs call the same loader with DateTime.MinValue as the date.
                    ' They differ only in the target grid and the stored flags.
                    PageScraper.LoadRecordsByDate(grdByDate, EmbeddedData.ReadInt32(112384) <> 0, _recordId, DateTime.MinValue, EmbeddedData.ReadInt32(112388) <> 0)
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabByDateAlt), EmbeddedData.ReadInt32(112392) <> 0) = EmbeddedData.ReadInt32(112396) Then
                    PageScraper.LoadRecordsByDate(grdByDateAlt, EmbeddedData.ReadInt32(112400) <> 0, _recordId, DateTime.MinValue, EmbeddedData.ReadInt32(112404) <> 0)
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabPaged), EmbeddedData.ReadInt32(112408) <> 0) = EmbeddedData.ReadInt32(112412) Then
                    ' The paged loader takes an extra stored number as its third argument.
                    PageScraper.LoadGridPage(grdPaged, _recordId, EmbeddedData.ReadInt32(112416))
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabAlternate), EmbeddedData.ReadInt32(112420) <> 0) = EmbeddedData.ReadInt32(112424) Then
                    PageScraper.LoadRecordsAlternate(grdAlternate, _recordId)
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabAutoWidth), EmbeddedData.ReadInt32(112428) <> 0) = EmbeddedData.ReadInt32(112432) Then
                    PageScraper.ApplyGridAutoWidth(grdAutoWidth, _recordId)
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabSorts), EmbeddedData.ReadInt32(112436) <> 0) = EmbeddedData.ReadInt32(112440) Then
                    PageScraper.LoadGridSorts(grdSorts, _recordId)
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabGroups), EmbeddedData.ReadInt32(112444) <> 0) = EmbeddedData.ReadInt32(112448) Then
                    PageScraper.LoadGridGroups(grdGroups, _recordId)
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabLookup), EmbeddedData.ReadInt32(112452) <> 0) = EmbeddedData.ReadInt32(112456) Then
                    PageScraper.LoadGridLookup(grdLookup, _recordId)
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabTotals), EmbeddedData.ReadInt32(112460) <> 0) = EmbeddedData.ReadInt32(112464) Then
                    PageScraper.LoadGridTotals(grdTotals, _recordId)
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabVertical), EmbeddedData.ReadInt32(112468) <> 0) = EmbeddedData.ReadInt32(112472) Then
                    PageScraper.LoadVerticalGridData(vgrdData, _recordId)
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabSpreadsheet), EmbeddedData.ReadInt32(112476) <> 0) = EmbeddedData.ReadInt32(112480) Then
                    PageScraper.ExportToSpreadsheet(grdSpreadsheet, _recordId)
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabRecords), EmbeddedData.ReadInt32(112484) <> 0) = EmbeddedData.ReadInt32(112488) Then
                    PageScraper.LoadRecords(grdRecords, _recordId)
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                ElseIf SharedHolder048.Compare(pageText, SharedInstanceHolder040.GetText(tabRecordGrid), EmbeddedData.ReadInt32(112492) <> 0) = EmbeddedData.ReadInt32(112496) Then
                    ' Only this tab is loaded by a method of this class instead of PageScraper,
                    ' and it is given a stored filter string.
                    Me.LoadRecordGrid(StringTable.GetString(48118))
                    InstanceHolder862.SetValue(page, StringTable.GetString(21258))
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Builds query text from five parts placed at indexes read from stored data. The parts are a
    ''' stored prefix, the record id as text, a stored middle string, the filter and a stored
    ''' suffix. For example, with the filter "A" and record id 7, the joined text contains "7" and
    ''' "A" wherever their stored indexes put them. The array size also comes from stored data, so
    ''' every index must fall inside it.
    ''' </summary>
    Private Sub LoadRecordGrid(filter As String)
        Dim parts As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(112500))
        parts(EmbeddedData.ReadInt32(112504)) = StringTable.GetString(427497)
        parts(EmbeddedData.ReadInt32(112508)) = InstanceHolder02.Format(_recordId)
        parts(EmbeddedData.ReadInt32(112512)) = StringTable.GetString(427586)
        parts(EmbeddedData.ReadInt32(112516)) = filter
        parts(EmbeddedData.ReadInt32(112520)) = StringTable.GetString(35428)
        ' The joined text runs through AppStartup.QueryTable, with the command kind and last
        ' argument taken from stored numbers.
        Dim dt As DataTable = AppStartup.QueryTable(Cobalt.Join(parts), CType(EmbeddedData.ReadInt32(112524), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(112528))
        ' The result is bound through InstanceHolder013, while the other grids in this file are
        ' bound through InstanceHolder453.
        InstanceHolder013.SetSource(grdRecordGrid, dt)
    End Sub

    Private Sub OnResetClick(sender As Object, e As EventArgs)
        ' The groups tab's value is cleared to an empty string before the records are reloaded.
        InstanceHolder862.SetValue(tabGroups, "")
        ReloadRecords()
    End Sub

    Private Sub OnTabPageChanging(sender As Object, e As DevExpress.XtraTab.TabPageChangingEventArgs)
        ' This runs while the tab control is still changing pages, so the page taken from the
        ' event arguments is loaded before it is shown.
        Me.LoadTabContent(InstanceHolder752.GetPage(e))
    End Sub

    Private Sub OnEnablePageClick(sender As Object, e As EventArgs)
        ' This handler and OnDisablePageClick differ only in the tab page they set and the stored
        ' flag that decides whether ctrlToggle is enabled.
        InstanceHolder862.SetValue(tabEnable, StringTable.GetString(21258))
        ControlEnabler.SetEnabled(ctrlToggle, EmbeddedData.ReadInt32(112532) <> 0)
    End Sub

    Private Sub OnDisablePageClick(sender As Object, e As EventArgs)
        ' Sets the shared value on tabDisable, then sets ctrlToggle's enabled state from its own
        ' stored flag.
        InstanceHolder862.SetValue(tabDisable, StringTable.GetString(21258))
        ControlEnabler.SetEnabled(ctrlToggle, EmbeddedData.ReadInt32(112536) <> 0)
    End Sub

End Class
