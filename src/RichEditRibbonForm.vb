' Builds the editing form from its constructor arguments by storing them in fields, picking a
' document source from moduleIndex and the mode, and loading that document into RichEditor in Doc
' format. The source is either the file at filePath or a database record chosen by
' CurrentRecordId, whose stored bytes are loaded. After that record, each further variable-list
' entry is fetched the same way and appended as a new section at the end of the document. Two
' later Select blocks, each keyed on the mode minus its own stored offset, set up toolbar items,
' the dock panel and the combo lists, and one of them calls ProcessRecords. When hasChanges is
' set, TrySaveDocument runs last, after all loading and control setup.
Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New(ByVal moduleIndex As Integer, ByVal mode As RichEditRibbonForm.DocumentMode, Optional ByVal documentId As Integer = 0, Optional ByVal filePath As String = "", Optional ByVal selectedIndex As Integer = 0, Optional ByVal hasChanges As Boolean = False, Optional ByVal outputName As String = "", Optional ByVal isDraft As Boolean = False, Optional ByVal variableList As String() = Nothing)
        ' The result list is created before InitializeComponent and before the Try block, so it
        ' exists even when a later step fails.
        _resultLines = New List(Of String)()
        ' The single table variable serves the record query, each variable-list query and the
        ' combo queries, and every assignment replaces the previous result. After the append loop
        ' it holds the last list entry's row, so later branches query again before they read it.
        Dim table As DataTable
        Dim documentBytes As Byte()
        Dim documentStream As IO.MemoryStream
        Dim templateBytes As Byte()
        Dim templateStream As IO.MemoryStream
        Dim mergedBytes As Byte()
        Dim mergedStream As IO.MemoryStream
        Dim sectionBytes As Byte()
        Dim sectionStream As IO.MemoryStream
        Dim variableIndex As Integer
        Dim newSection As DevExpress.XtraRichEdit.API.Native.Section
        Dim templateTable As DataTable
        Dim rowIndex As Integer
        Dim listIndex As Integer
        Dim listIndex2 As Integer
        Dim listIndex3 As Integer
        Try
            InitializeComponent()
            ' The record query further down reads CurrentRecordId. A variable list can replace
            ' this value before that query runs.
            CurrentRecordId = moduleIndex
            ' The value handed to ModuleItem is computed from CurrentRecordId before a variable
            ' list can replace it, so it always reflects moduleIndex.
            ProtectedHolder26.Apply(ModuleItem, InstanceHolder02.Invoke(CurrentRecordId))
            ' All arguments go into fields before any branch runs, because the branches and the
            ' later Select blocks read _currentMode, _filePath and _variableList rather than the
            ' parameters.
            _hasChanges = hasChanges
            _currentMode = mode
            _documentId = documentId
            _selectedIndex = selectedIndex
            _outputName = outputName
            _isDraft = isDraft
            _filePath = filePath
            _variableList = variableList
            ' Only one stored moduleIndex value takes the file-based path. Inside it, two mode
            ' values load a file, and any other mode loads nothing and gets a name from a resource
            ' string. _groupName is not assigned on this path.
            If moduleIndex = EmbeddedData.ReadInt32(55856) Then
                If CInt(_currentMode) = EmbeddedData.ReadInt32(55860) Then
                    _currentFileName = CommandKind.ExtractFileName(filePath)
                    ' A value read from the form is combined with a resource format string and the
                    ' file name, and the result is applied back to the form, so the name shown
                    ' follows _currentFileName.
                    SlotHolder008.Apply(Me, TextFormatter.Invoke(ProtectedInstanceHolder039.Apply(Me), ResourceStrings2.GetString2(278960), _currentFileName))
                    documentBytes = CommandKind.ReadFileBytes(filePath, EmbeddedData.ReadInt32(55864) <> 0, ResourceStrings2.GetString2(63057))
                    ' The stream wraps the file bytes at position zero, so the editor reads the
                    ' whole file from its start.
                    documentStream = New IO.MemoryStream(documentBytes)
                    InstanceHolder1322.Apply(RichEditor, documentStream, DevExpress.XtraRichEdit.DocumentFormat.Doc)
                ElseIf CInt(_currentMode) = EmbeddedData.ReadInt32(55868) Then
                    _currentFileName = CommandKind.ExtractFileName(filePath)
                    SlotHolder008.Apply(Me, TextFormatter.Invoke(ProtectedInstanceHolder039.Apply(Me), ResourceStrings2.GetString2(278960), _currentFileName))
                    templateBytes = CommandKind.ReadFileBytes(filePath, EmbeddedData.ReadInt32(55872) <> 0, ResourceStrings2.GetString2(63057))
                    templateStream = New IO.MemoryStream(templateBytes)
                    InstanceHolder1322.Apply(RichEditor, templateStream, DevExpress.XtraRichEdit.DocumentFormat.Doc)
                Else
                    _currentFileName = ResourceStrings2.GetString2(278976)
                End If
            ElseIf If(CInt(_currentMode) = EmbeddedData.ReadInt32(55876), 1, 0) = EmbeddedData.ReadInt32(55880) Then
                ' When a variable list is passed, its first entry replaces CurrentRecordId. The
                ' record loaded below is then the one named by the list, not by moduleIndex.
                If If(QuartzHolder.Invoke(_variableList), 1, 0) = EmbeddedData.ReadInt32(55884) Then CurrentRecordId = InstanceHolder402.Invoke(variableList(EmbeddedData.ReadInt32(55888)))
                ' The query text combines a resource string with CurrentRecordId. It therefore
                ' loads the record named by the variable list when one replaced the id, and the
                ' one named by moduleIndex otherwise.
                table = AppStartup.QueryTable(NickelHolder.Invoke(ResourceStrings2.GetString2(317478), InstanceHolder02.Invoke(CurrentRecordId)), CType(EmbeddedData.ReadInt32(55892), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(55896))
                ' The name and the group come from the same row of the first query result, each
                ' from its own column, before the table variable is reused.
                _currentFileName = PhotoHolder080.Apply(SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(table), EmbeddedData.ReadInt32(55900)), ResourceStrings2.GetString2(202108)))
                _groupName = PhotoHolder080.Apply(SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(table), EmbeddedData.ReadInt32(55904)), ResourceStrings2.GetString2(202021)))
                SlotHolder008.Apply(Me, TextFormatter.Invoke(ProtectedInstanceHolder039.Apply(Me), ResourceStrings2.GetString2(278960), _currentFileName))
                ' The record's document is stored as bytes in a column of that row and becomes the
                ' base document. Every appended section goes after it.
                mergedBytes = ByteArrayCaster.Cast(SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(table), EmbeddedData.ReadInt32(55908)), ResourceStrings2.GetString2(17442)))
                mergedStream = New IO.MemoryStream(mergedBytes)
                InstanceHolder1322.Apply(RichEditor, mergedStream, DevExpress.XtraRichEdit.DocumentFormat.Doc)
                If If(QuartzHolder.Invoke(_variableList), 1, 0) = EmbeddedData.ReadInt32(55912) Then
                    ' The loop's start, end offset and step come from stored values, and VB
                    ' evaluates them once when the loop begins. Each visited entry costs one
                    ' database query.
                    For variableIndex = EmbeddedData.ReadInt32(55916) To StringArrayHelper.GetLength(variableList) - EmbeddedData.ReadInt32(55920) Step EmbeddedData.ReadInt32(55940)
                        ' Each entry is used directly as the query argument, unlike the first
                        ' entry, which is converted into CurrentRecordId before use.
                        table = AppStartup.QueryTable(NickelHolder.Invoke(ResourceStrings2.GetString2(317478), _variableList(variableIndex)), CType(EmbeddedData.ReadInt32(55924), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(55928))
                        sectionBytes = ByteArrayCaster.Cast(SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(table), EmbeddedData.ReadInt32(55932)), ResourceStrings2.GetString2(17442)))
                        sectionStream = New IO.MemoryStream(sectionBytes)
                        ' The new section is inserted at the document's current end position.
                        ' Entries are therefore appended in list order, and each new section lands
                        ' after everything loaded so far.
                        newSection = SectionInserter.Apply(SharedHolder149.Apply(RichEditor), EndPositionReader.Apply(InstanceHolder363.Apply(SharedHolder149.Apply(RichEditor))))
                        ' The section start type is set on the section just created, before the
                        ' entry's stream is passed on together with the document.
                        SlotHolder078.Apply(newSection, CType(EmbeddedData.ReadInt32(55936), DevExpress.XtraRichEdit.API.Native.SectionStartType))
                        Shoal.Apply(SharedHolder149.Apply(RichEditor), sectionStream)
                    Next
                End If
            End If

            ' The Case labels are offsets from a stored value: mode equals that value plus the
            ' label. If the stored value were k, mode k+7 would take the first branch and modes k
            ' and k+4 the second.
            Select Case CInt(_currentMode) - EmbeddedData.ReadInt32(55944)
                Case 7
                    PoolHost.Apply(ToolItem1, EmbeddedData.ReadInt32(55948) <> 0)
                    PoolHost.Apply(ToolItem2, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(55952), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(55956), ExportContext.IconKind)))
                    SlotHolder075.Apply(BarButtonItem1, CType(EmbeddedData.ReadInt32(55960), DevExpress.XtraBars.BarItemVisibility))
                    SlotHolder075.Apply(BarButtonItem2, CType(EmbeddedData.ReadInt32(55964), DevExpress.XtraBars.BarItemVisibility))
                    SlotHolder075.Apply(BarButtonItem3, CType(EmbeddedData.ReadInt32(55968), DevExpress.XtraBars.BarItemVisibility))
                    ' RichEditor and _filePath are passed to FileSaver with the Doc format after
                    ' the toolbar items for this mode are set.
                    FileSaver.Apply(RichEditor, _filePath, DevExpress.XtraRichEdit.DocumentFormat.Doc)
                    ' The extra document call depends on the same ExportContext.IsAllowed check
                    ' used for ToolItem2, with a different button and icon pair.
                    If ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(55972), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(55976), ExportContext.IconKind)) Then SharedHolder66.Apply(SharedHolder149.Apply(RichEditor))
                Case 0, 4
                    ' The template list is refilled from scratch: two fixed resource entries come
                    ' first, then one entry for each row's name column, in query order.
                    templateTable = AppStartup.QueryTable(ResourceStrings2.GetString2(317549), CType(EmbeddedData.ReadInt32(55980), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(55984))
                    ListPopulator.Apply(PhotoHolder015.Apply(TemplateCombo), ResourceStrings2.GetString2(317719))
                    ListPopulator.Apply(PhotoHolder015.Apply(TemplateCombo), ResourceStrings2.GetString2(317734))
                    For rowIndex = EmbeddedData.ReadInt32(55988) To PhotoHolder117.Apply(SharedInstanceHolder062.Apply(templateTable)) - EmbeddedData.ReadInt32(55992) Step EmbeddedData.ReadInt32(55996)
                        ListPopulator.Apply(PhotoHolder015.Apply(TemplateCombo), PhotoHolder080.Apply(SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(templateTable), rowIndex), ResourceStrings2.GetString2(202021))))
                    Next
            End Select

            ' This Select subtracts a different stored offset from the one above, so a single mode
            ' may match a branch in both blocks, or in only one of them.
            Select Case CInt(_currentMode) - EmbeddedData.ReadInt32(56000)
                Case 5
                    SharedHolder057.Apply(DockPanel1, CType(EmbeddedData.ReadInt32(56004), DevExpress.XtraBars.Docking.DockVisibility))
                    PoolHost.Apply(ToolItem1, EmbeddedData.ReadInt32(56008) <> 0)
                    SlotHolder075.Apply(BarButtonItem4, CType(EmbeddedData.ReadInt32(56012), DevExpress.XtraBars.BarItemVisibility))
                    ' This branch passes the file name extracted from _currentFileName to the
                    ' header. The other branches pass _currentFileName unchanged.
                    TextSetter.Apply(HeaderEdit, FieldReader.Invoke(TypeHolder78.Apply(CommandKind.ExtractFileName(_currentFileName), ResourceStrings2.GetString2(35428), ""), EmbeddedData.ReadInt32(56016), EmbeddedData.ReadInt32(56020)))
                    ' The document information is refreshed from the document already loaded
                    ' above, so it reflects the file, the record or the appended sections.
                    UpdateDocumentInfo(SharedHolder108.Apply(RichEditor))
                    table = AppStartup.QueryTable(ResourceStrings2.GetString2(317747), CType(EmbeddedData.ReadInt32(56024), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(56028))
                    ListPopulator.Apply(PhotoHolder015.Apply(Gorse.Apply(VariableCombo)), ResourceStrings2.GetString2(317858))
                    For listIndex = EmbeddedData.ReadInt32(56032) To PhotoHolder117.Apply(SharedInstanceHolder062.Apply(table)) - EmbeddedData.ReadInt32(56036) Step EmbeddedData.ReadInt32(56040)
                        ListPopulator.Apply(PhotoHolder015.Apply(Gorse.Apply(VariableCombo)), PhotoHolder080.Apply(SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(table), listIndex), ResourceStrings2.GetString2(21270))))
                    Next
                    ' The variable combo is filled first from a fixed resource entry and then one
                    ' entry per queried row, and only after that does SplitterRatios receive the
                    ' combo.
                    SplitterRatios.Apply(VariableCombo, EmbeddedData.ReadInt32(56044))
                Case 4
                    SharedHolder057.Apply(DockPanel1, CType(EmbeddedData.ReadInt32(56048), DevExpress.XtraBars.Docking.DockVisibility))
                    PoolHost.Apply(ToolItem1, EmbeddedData.ReadInt32(56052) <> 0)
                    SlotHolder075.Apply(BarButtonItem4, CType(EmbeddedData.ReadInt32(56056), DevExpress.XtraBars.BarItemVisibility))
                    table = AppStartup.QueryTable(ResourceStrings2.GetString2(317747), CType(EmbeddedData.ReadInt32(56060), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(56064))
                    ListPopulator.Apply(PhotoHolder015.Apply(Gorse.Apply(VariableCombo)), ResourceStrings2.GetString2(317858))
                    For listIndex2 = EmbeddedData.ReadInt32(56068) To PhotoHolder117.Apply(SharedInstanceHolder062.Apply(table)) - EmbeddedData.ReadInt32(56072) Step EmbeddedData.ReadInt32(56076)
                        ListPopulator.Apply(PhotoHolder015.Apply(Gorse.Apply(VariableCombo)), PhotoHolder080.Apply(SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(table), listIndex2), ResourceStrings2.GetString2(21270))))
                    Next
                    SplitterRatios.Apply(VariableCombo, EmbeddedData.ReadInt32(56080))
                    TextSetter.Apply(HeaderEdit, FieldReader.Invoke(TypeHolder78.Apply(_currentFileName, ResourceStrings2.GetString2(35428), ""), EmbeddedData.ReadInt32(56084), EmbeddedData.ReadInt32(56088)))
                    ' GroupEdit gets _groupName, which is set only on the database-record path. On
                    ' the file path it keeps whatever value the field already had.
                    TextSetter.Apply(GroupEdit, _groupName)
                    UpdateDocumentInfo(SharedHolder108.Apply(RichEditor))
                Case 1
                    ' ProcessRecords runs before any dock or toolbar setting in this branch, so it
                    ' sees the controls as InitializeComponent left them.
                    ProcessRecords()
                    SharedHolder057.Apply(DockPanel1, CType(EmbeddedData.ReadInt32(56092), DevExpress.XtraBars.Docking.DockVisibility))
                    PoolHost.Apply(ToolItem1, EmbeddedData.ReadInt32(56096) <> 0)
                    PoolHost.Apply(ToolItem2, EmbeddedData.ReadInt32(56100) <> 0)
                    SlotHolder075.Apply(BarButtonItem4, CType(EmbeddedData.ReadInt32(56104), DevExpress.XtraBars.BarItemVisibility))
                Case 0
                    UpdateDocumentInfo(SharedHolder108.Apply(RichEditor))
                    SharedHolder057.Apply(DockPanel1, CType(EmbeddedData.ReadInt32(56108), DevExpress.XtraBars.Docking.DockVisibility))
                    ' The variable combo's items go through SlotHolder085 before the fresh query
                    ' result is added to them.
                    SlotHolder085.Apply(PhotoHolder015.Apply(Gorse.Apply(VariableCombo)))
                    table = AppStartup.QueryTable(ResourceStrings2.GetString2(317747), CType(EmbeddedData.ReadInt32(56112), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(56116))
                    ListPopulator.Apply(PhotoHolder015.Apply(Gorse.Apply(VariableCombo)), ResourceStrings2.GetString2(317858))
                    For listIndex3 = EmbeddedData.ReadInt32(56120) To PhotoHolder117.Apply(SharedInstanceHolder062.Apply(table)) - EmbeddedData.ReadInt32(56124) Step EmbeddedData.ReadInt32(56128)
                        ListPopulator.Apply(PhotoHolder015.Apply(Gorse.Apply(VariableCombo)), PhotoHolder080.Apply(SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(table), listIndex3), ResourceStrings2.GetString2(21270))))
                    Next
                    SplitterRatios.Apply(VariableCombo, EmbeddedData.ReadInt32(56132))
                    TextSetter.Apply(HeaderEdit, FieldReader.Invoke(TypeHolder78.Apply(_currentFileName, ResourceStrings2.GetString2(35428), ""), EmbeddedData.ReadInt32(56136), EmbeddedData.ReadInt32(56140)))
                    TextSetter.Apply(GroupEdit, _groupName)
                    SlotHolder075.Apply(BarButtonItem4, CType(EmbeddedData.ReadInt32(56144), DevExpress.XtraBars.BarItemVisibility))
                    PoolHost.Apply(ToolItem1, EmbeddedData.ReadInt32(56148) <> 0)
                    ' Every account is added to the sender list. Whenever the comparison of the
                    ' pair's value with SelectedAccount equals the stored result, that entry
                    ' becomes the shown text. If several match, the last one wins, and if none
                    ' match, the text is left unchanged.
                    For Each pair As KeyValuePair(Of String, String) In ExportContext.AuthCredentials.Accounts
                        ListPopulator.Apply(PhotoHolder015.Apply(ComboBoxItemCaster.ToRepositoryItemComboBox(Garnet.Apply(SenderEdit))), InstanceHolder042.Invoke(pair))
                        If SharedHolder048.Invoke(SharedHolder663.Invoke(pair), ExportContext.AuthCredentials.SelectedAccount, EmbeddedData.ReadInt32(56152) <> 0) = EmbeddedData.ReadInt32(56156) Then TextSetter.Apply(SenderEdit, InstanceHolder042.Invoke(pair))
                    Next
            End Select

            ' This runs after every load and control step, so anything TrySaveDocument reads
            ' already reflects the loaded document and the filled controls. The resource text
            ' written here replaces any group text set by the branches above.
            If _hasChanges Then
                TextSetter.Apply(GroupEdit, ResourceStrings2.GetString2(317867))
                TrySaveDocument()
            End If
            ' The result of comparing _outputName with an empty string, using a stored flag, is
            ' turned into 1 or 0 and checked against a stored value to decide whether HeaderEdit
            ' is changed.
            If If(SharedHolder048.Invoke(_outputName, "", EmbeddedData.ReadInt32(56160) <> 0) = EmbeddedData.ReadInt32(56164), 1, 0) = EmbeddedData.ReadInt32(56168) Then EasingCurves.Apply(HeaderEdit, EmbeddedData.ReadInt32(56172) <> 0)
        Catch ex As Exception
        End Try
    End Sub

End Class
