' Refreshes the detail panels of an accordion for the row selected in the form's main grid. It
' reads that row's key and passes it to a PageScraper loader for each panel grid. After each load,
' TopazHolder writes one fixed tag string onto that panel's accordion element. One branch reloads
' panels matched to the given element by name, and the other reloads every panel whose element is
' expanded. The branch is chosen by comparing whether the element is empty against a stored
' integer. Panels are handled in a fixed order inside a single Try, so an exception stops the
' remaining loads and is shown in a message box.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraBars.Navigation
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils.Menu

Partial Public NotInheritable Class MainForm3
    Inherits XtraForm

    ''' <summary>
    ''' Reloads the data panels for the record selected in the main grid. The key is read first, and
    ''' nothing is reloaded when the row has no key. The ignoredView parameter is not read anywhere in this
    ''' method.
    ''' </summary>
    Private Sub LoadElementPanels(Optional element As AccordionControlElement = Nothing, Optional ignoredView As GridView = Nothing)
        Dim view As GridView
        Dim rowId As Integer
        Dim lookupTable As DataTable
        Dim queryTable As DataTable

        ' Any exception in this block is caught and its message is shown. A failure in one panel
        ' therefore ends the whole refresh. Panels after the failing one keep their old
        ' data and their old text.
        Try
            view = GridViewCastHelper.Cast(FilterChains.GetMainView(mainGrid))
            ' The key cell, named by StringTable.GetString2(16747), is tested with
            ' QuartzHolder.IsEmpty before any conversion, so an empty key never reaches
            ' InstanceHolder70.Convert2.
            If QuartzHolder.IsEmpty(ObjectIdentityProvider.GetValue(ProtectedInstanceHolder026.GetCellValue(view, StringTable.GetString2(16747)))) Then
                Exit Sub
            End If
            ' The same cell is read a second time rather than reusing the first read. Convert2
            ' turns it into the Integer key that each row-based loader below receives.
            rowId = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(view, StringTable.GetString2(16747)))

            ' If(...,1,0) maps the empty test to 1 or 0 so it can be compared with the integer
            ' read from EmbeddedData. The result picks between the element-driven branch and the
            ' expand-driven Else branch.
            If If(QuartzHolder.IsEmpty(element), 1, 0) = EmbeddedData.ReadInt32(122104) Then
                ' This is the gate for the whole element-driven branch. Hazel.Compare checks the
                ' element's tag, SharedHolder792.Combine merges that with the element's expanded
                ' state, and PhotoHolder073.ToFlag turns the result into the Boolean the If needs.
                ' When the gate fails, no panel is reloaded and no tag is written on this call.
                If PhotoHolder073.ToFlag(SharedHolder792.Combine(Hazel.Compare(TypeHolder22.GetTag(element), "", EmbeddedData.ReadInt32(122108) <> 0), SharedHolder1003.IsExpanded(element))) Then
                    ' Each panel block repeats one test: the element must be visible, and
                    ' SharedHolder048.Compare of its name with this panel element's name must
                    ' equal a stored value. VB's And does not short-circuit, so both sides are
                    ' evaluated every time. The blocks are independent, so more than one can run
                    ' if their tests pass.
                    If TypeHolder49.IsVisible(element) And SharedHolder048.Compare(Yew.GetName(element), Yew.GetName(groupsElement), EmbeddedData.ReadInt32(122112) <> 0) = EmbeddedData.ReadInt32(122116) Then
                        Dim loaded As Object = PageScraper.LoadGridGroups(groupsGrid, rowId)
                        ' The tag is written only after the loader returns, so a loader that
                        ' throws leaves this element's tag unchanged. Every panel element receives
                        ' the same string.
                        TopazHolder.SetTag(groupsElement, StringTable.GetString2(21258))
                    End If
                    If TypeHolder49.IsVisible(element) And SharedHolder048.Compare(Yew.GetName(element), Yew.GetName(filtersElement), EmbeddedData.ReadInt32(122120) <> 0) = EmbeddedData.ReadInt32(122124) Then
                        Dim loaded As Object = PageScraper.LoadGridFilters(filtersGrid, rowId)
                        TopazHolder.SetTag(filtersElement, StringTable.GetString2(21258))
                    End If
                    If TypeHolder49.IsVisible(element) And SharedHolder048.Compare(Yew.GetName(element), Yew.GetName(lookupElement), EmbeddedData.ReadInt32(122128) <> 0) = EmbeddedData.ReadInt32(122132) Then
                        Dim loaded As Object = PageScraper.LoadGridLookup(lookupGrid, rowId)
                        TopazHolder.SetTag(lookupElement, StringTable.GetString2(21258))
                    End If
                    If TypeHolder49.IsVisible(element) And SharedHolder048.Compare(Yew.GetName(element), Yew.GetName(verticalElement), EmbeddedData.ReadInt32(122136) <> 0) = EmbeddedData.ReadInt32(122140) Then
                        Dim loaded As Object = PageScraper.LoadVerticalGridData(verticalGrid, rowId)
                        TopazHolder.SetTag(verticalElement, StringTable.GetString2(21258))
                    End If
                    If TypeHolder49.IsVisible(element) And SharedHolder048.Compare(Yew.GetName(element), Yew.GetName(sortsElement), EmbeddedData.ReadInt32(122144) <> 0) = EmbeddedData.ReadInt32(122148) Then
                        Dim loaded As Object = PageScraper.LoadGridSorts(sortsGrid, rowId)
                        TopazHolder.SetTag(sortsElement, StringTable.GetString2(21258))
                    End If
                    If TypeHolder49.IsVisible(element) And SharedHolder048.Compare(Yew.GetName(element), Yew.GetName(columnsElement), EmbeddedData.ReadInt32(122152) <> 0) = EmbeddedData.ReadInt32(122156) Then
                        Dim loaded As Object = PageScraper.LoadGridColumns(columnsGrid, rowId)
                        TopazHolder.SetTag(columnsElement, StringTable.GetString2(21258))
                    End If
                    If TypeHolder49.IsVisible(element) And SharedHolder048.Compare(Yew.GetName(element), Yew.GetName(summaryElement), EmbeddedData.ReadInt32(122160) <> 0) = EmbeddedData.ReadInt32(122164) Then
                        Dim loaded As Object = PageScraper.BuildGridSummary(summaryGrid, rowId)
                        TopazHolder.SetTag(summaryElement, StringTable.GetString2(21258))
                    End If
                    ' In this branch the export block does more than in the Else branch. After
                    ' ExportGridData it also rebinds exportLookup and exportResultGrid.
                    If TypeHolder49.IsVisible(element) And SharedHolder048.Compare(Yew.GetName(element), Yew.GetName(exportElement), EmbeddedData.ReadInt32(122168) <> 0) = EmbeddedData.ReadInt32(122172) Then
                        Dim exported As Boolean = PageScraper.ExportGridData(exportGrid, rowId)
                        TopazHolder.SetTag(exportElement, StringTable.GetString2(21258))
                        ' exportLookup is bound to the table from PageScraper.GetTable first, and
                        ' then receives a column format and a target through ColumnFormatSetter
                        ' and TargetHost.
                        lookupTable = PageScraper.GetTable("")
                        InstanceHolder453.Bind(exportLookup, lookupTable)
                        ColumnFormatSetter.Apply(exportLookup, StringTable.GetString2(20632))
                        TargetHost.Apply(exportLookup, StringTable.GetString2(20649))
                        ' The result grid's data comes from AppStartup.QueryTable, whose
                        ' connection argument is a stored integer cast to
                        ' AccessFlags.DbConnection. The selected row's key is not passed to this
                        ' query.
                        queryTable = AppStartup.QueryTable(StringTable.GetString2(343949), CType(EmbeddedData.ReadInt32(122176), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(122180))
                        InstanceHolder453.Bind(exportResultGrid, queryTable)
                    End If
                    If TypeHolder49.IsVisible(element) And SharedHolder048.Compare(Yew.GetName(element), Yew.GetName(totalsElement), EmbeddedData.ReadInt32(122184) <> 0) = EmbeddedData.ReadInt32(122188) Then
                        Dim loaded As Object = PageScraper.LoadGridTotals(totalsGrid, rowId)
                        TopazHolder.SetTag(totalsElement, StringTable.GetString2(21258))
                    End If
                    If TypeHolder49.IsVisible(element) And SharedHolder048.Compare(Yew.GetName(element), Yew.GetName(recordsElement), EmbeddedData.ReadInt32(122192) <> 0) = EmbeddedData.ReadInt32(122196) Then
                        Dim loaded As Object = PageScraper.LoadRecords(recordsGrid, rowId)
                        TopazHolder.SetTag(recordsElement, StringTable.GetString2(21258))
                    End If
                    If TypeHolder49.IsVisible(element) And SharedHolder048.Compare(Yew.GetName(element), Yew.GetName(alternateElement), EmbeddedData.ReadInt32(122200) <> 0) = EmbeddedData.ReadInt32(122204) Then
                        Dim loaded As Object = PageScraper.LoadRecordsAlternate(alternateGrid, rowId)
                        TopazHolder.SetTag(alternateElement, StringTable.GetString2(21258))
                    End If
                    If TypeHolder49.IsVisible(element) And SharedHolder048.Compare(Yew.GetName(element), Yew.GetName(datedElement), EmbeddedData.ReadInt32(122208) <> 0) = EmbeddedData.ReadInt32(122212) Then
                        ' LoadRecordsByDate takes two stored flags, the key and DateTime.MinValue
                        ' as its date argument. The Else branch uses the same loader for
                        ' archiveGrid as well.
                        Dim loaded As Object = PageScraper.LoadRecordsByDate(datedGrid, EmbeddedData.ReadInt32(122216) <> 0, rowId, DateTime.MinValue, EmbeddedData.ReadInt32(122220) <> 0)
                        TopazHolder.SetTag(datedElement, StringTable.GetString2(21258))
                    End If
                    If TypeHolder49.IsVisible(element) And SharedHolder048.Compare(Yew.GetName(element), Yew.GetName(modeElement), EmbeddedData.ReadInt32(122224) <> 0) = EmbeddedData.ReadInt32(122228) Then
                        ' The third argument of LoadRecordsByMode is a stored integer, which the
                        ' Else branch reads separately.
                        Dim loaded As Object = PageScraper.LoadRecordsByMode(modeGrid, rowId, EmbeddedData.ReadInt32(122232))
                        TopazHolder.SetTag(modeElement, StringTable.GetString2(21258))
                    End If
                    If TypeHolder49.IsVisible(element) And SharedHolder048.Compare(Yew.GetName(element), Yew.GetName(stateElement), EmbeddedData.ReadInt32(122236) <> 0) = EmbeddedData.ReadInt32(122240) Then
                        ' LoadGridState receives only a stored flag and not rowId, so this panel
                        ' is refreshed without the selected row's key.
                        Dim loaded As Object = PageScraper.LoadGridState(stateGrid, EmbeddedData.ReadInt32(122244) <> 0)
                        TopazHolder.SetTag(stateElement, StringTable.GetString2(21258))
                    End If
                    If TypeHolder49.IsVisible(element) And SharedHolder048.Compare(Yew.GetName(element), Yew.GetName(dataSourceElement), EmbeddedData.ReadInt32(122248) <> 0) = EmbeddedData.ReadInt32(122252) Then
                        ' InitializeDataSource is a method of this form and also takes no key.
                        InitializeDataSource()
                        TopazHolder.SetTag(dataSourceElement, StringTable.GetString2(21258))
                    End If
                End If
            Else
                ' In this branch the element is not consulted. Each panel is reloaded whenever its
                ' own accordion element is expanded, so a refresh costs one loader call per open
                ' panel.
                If SharedHolder1003.IsExpanded(groupsElement) Then
                    Dim loaded As Object = PageScraper.LoadGridGroups(groupsGrid, rowId)
                    TopazHolder.SetTag(groupsElement, StringTable.GetString2(21258))
                End If
                If SharedHolder1003.IsExpanded(filtersElement) Then
                    Dim loaded As Object = PageScraper.LoadGridFilters(filtersGrid, rowId)
                    TopazHolder.SetTag(filtersElement, StringTable.GetString2(21258))
                End If
                If SharedHolder1003.IsExpanded(lookupElement) Then
                    Dim loaded As Object = PageScraper.LoadGridLookup(lookupGrid, rowId)
                    TopazHolder.SetTag(lookupElement, StringTable.GetString2(21258))
                End If
                If SharedHolder1003.IsExpanded(verticalElement) Then
                    Dim loaded As Object = PageScraper.LoadVerticalGridData(verticalGrid, rowId)
                    TopazHolder.SetTag(verticalElement, StringTable.GetString2(21258))
                End If
                If SharedHolder1003.IsExpanded(sortsElement) Then
                    ' The loader's return value is not kept here, unlike in the matching block of
                    ' the other branch; the load and the tag write are otherwise the same.
                    PageScraper.LoadGridSorts(sortsGrid, rowId)
                    TopazHolder.SetTag(sortsElement, StringTable.GetString2(21258))
                End If
                If SharedHolder1003.IsExpanded(columnsElement) Then
                    Dim loaded As Object = PageScraper.LoadGridColumns(columnsGrid, rowId)
                    TopazHolder.SetTag(columnsElement, StringTable.GetString2(21258))
                End If
                If SharedHolder1003.IsExpanded(summaryElement) Then
                    Dim loaded As Object = PageScraper.BuildGridSummary(summaryGrid, rowId)
                    TopazHolder.SetTag(summaryElement, StringTable.GetString2(21258))
                End If
                If SharedHolder1003.IsExpanded(exportElement) Then
                    ' Only ExportGridData runs here. exportLookup and exportResultGrid keep
                    ' whatever the element-driven branch last bound to them.
                    PageScraper.ExportGridData(exportGrid, rowId)
                    TopazHolder.SetTag(exportElement, StringTable.GetString2(21258))
                End If
                If SharedHolder1003.IsExpanded(totalsElement) Then
                    Dim loaded As Object = PageScraper.LoadGridTotals(totalsGrid, rowId)
                    TopazHolder.SetTag(totalsElement, StringTable.GetString2(21258))
                End If
                If SharedHolder1003.IsExpanded(recordsElement) Then
                    PageScraper.LoadRecords(recordsGrid, rowId)
                    TopazHolder.SetTag(recordsElement, StringTable.GetString2(21258))
                End If
                If SharedHolder1003.IsExpanded(alternateElement) Then
                    Dim loaded As Object = PageScraper.LoadRecordsAlternate(alternateGrid, rowId)
                    TopazHolder.SetTag(alternateElement, StringTable.GetString2(21258))
                End If
                If SharedHolder1003.IsExpanded(datedElement) Then
                    Dim loaded As Object = PageScraper.LoadRecordsByDate(datedGrid, EmbeddedData.ReadInt32(122256) <> 0, rowId, DateTime.MinValue, EmbeddedData.ReadInt32(122260) <> 0)
                    TopazHolder.SetTag(datedElement, StringTable.GetString2(21258))
                End If
                ' archiveElement is checked only in this branch, because the element-driven branch
                ' has no block for it.
                If SharedHolder1003.IsExpanded(archiveElement) Then
                    Dim loaded As Object = PageScraper.LoadRecordsByDate(archiveGrid, EmbeddedData.ReadInt32(122264) <> 0, rowId, DateTime.MinValue, EmbeddedData.ReadInt32(122268) <> 0)
                    TopazHolder.SetTag(archiveElement, StringTable.GetString2(21258))
                End If
                If SharedHolder1003.IsExpanded(modeElement) Then
                    ' The mode argument is read from EmbeddedData separately from the one in the
                    ' element-driven branch.
                    Dim loaded As Object = PageScraper.LoadRecordsByMode(modeGrid, rowId, EmbeddedData.ReadInt32(122272))
                    TopazHolder.SetTag(modeElement, StringTable.GetString2(21258))
                End If
                If SharedHolder1003.IsExpanded(stateElement) Then
                    ' As in the other branch, the state grid is loaded with a stored flag only,
                    ' independent of rowId.
                    Dim loaded As Object = PageScraper.LoadGridState(stateGrid, EmbeddedData.ReadInt32(122276) <> 0)
                    TopazHolder.SetTag(stateElement, StringTable.GetString2(21258))
                End If
                If SharedHolder1003.IsExpanded(dataSourceElement) Then
                    InitializeDataSource()
                    TopazHolder.SetTag(dataSourceElement, StringTable.GetString2(21258))
                End If
            End If
        Catch ex As Exception
            ' Only the message text is shown, in the critical style. The exception is not
            ' rethrown, so the caller sees a normal return and cannot tell that later panels were
            ' skipped.
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
