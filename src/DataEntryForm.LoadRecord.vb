' Fills the data-entry form from the stored record whose id is in _currentRecordId, or sets up a
' fresh draft when that id is not above a stored threshold. For an existing record, one query
' result supplies the editor values. The code then selects the matching detail grid row and, when
' permitted and the main grid meets a row-count test, runs two generated commands and reloads that
' grid. A second query supplies images for the gallery and the photo editor. For a new record, an
' in-memory table of two dated rows is bound to the main grid, and the start and end dates are
' derived from the document date. Both paths end by populating the property grid, and any
' exception is reported in a message box; _lastMessage is reset first and then set from the record
' so that the image tagging step can compare against it.
Partial Public NotInheritable Class DataEntryForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The signature matches an event handler, but sender and e are never read. The method works
    ''' only from form state: it reads _currentRecordId, _columnIndex and _totalAmount, and it
    ''' writes _lastMessage and _layoutLimit.
    ''' </summary>
    Private Sub LoadRecord(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim recordTable As DataTable
        Dim rowIndex As Integer
        ' updateCount and secondUpdateCount hold the values returned by the two ExecuteCommand
        ' calls, and each is checked against the same stored threshold.
        Dim secondUpdateCount As Integer
        Dim updateCount As Integer
        Dim commandText As String
        Dim imageTable As DataTable
        Dim imageIndex As Integer
        Dim stampImage As System.Drawing.Image
        Dim newTable As DataTable
        Dim newRow As DataRow
        Try
            ' Cleared before branching so that the image tag comparison never sees text from a
            ' previously loaded record when the message column is null or the draft path runs.
            _lastMessage = ""
            Dim parts As String()
            ' Uses a strict greater-than test: an id equal to the stored threshold takes the draft
            ' branch, just as a smaller one does.
            If _currentRecordId > EmbeddedData.ReadInt32(84692) Then
                ' The query text is a stored prefix joined directly to the id rendered as text.
                ' Every later read picks its row through an index taken from stored numbers, so a
                ' query that returns fewer rows than that index lets the lookups throw into the
                ' Catch block.
                recordTable = AppStartup.QueryTable(NickelHolder.Concat(ResourceStrings2.GetString2(375577), InstanceHolder02.ToText(_currentRecordId)), CType(EmbeddedData.ReadInt32(84696), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(84700))
                ' The first four assignments have no DBNull test, unlike the guarded ones below,
                ' so their columns go straight into the converters.
                TypeHolder56.SetValue(ValueEdit1, ValueConverter.Convert(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84704)), ResourceStrings2.GetString2(16747))))
                Orbit.SetValue(TextField1, DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84708)), ResourceStrings2.GetString2(375668))))
                ' The same column is written to DocumentDateEdit twice: first as a date through
                ' ToDate, then through ValueConverter.Convert via a different setter. The second
                ' write happens last.
                TypeHolder132.SetValue(DocumentDateEdit, SharedHolder021.ToDate(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84712)), ResourceStrings2.GetString2(20593))))
                InstanceHolder862.SetValue(DocumentDateEdit, ValueConverter.Convert(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84716)), ResourceStrings2.GetString2(20593))))

                ' The pattern used from here on works like this: the inline If gives 1 when the
                ' cell is DBNull and 0 otherwise, and the editor is set only when that flag equals
                ' a stored number. When a column is skipped, its editor keeps whatever value it
                ' held before, possibly from an earlier record.
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84720)), ResourceStrings2.GetString2(375675)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84724) Then
                    TypeHolder132.SetValue(StartDateEdit, SharedHolder021.ToDate(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84728)), ResourceStrings2.GetString2(375675))))
                End If
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84732)), ResourceStrings2.GetString2(375694)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84736) Then
                    TypeHolder132.SetValue(EndDateEdit, SharedHolder021.ToDate(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84740)), ResourceStrings2.GetString2(375694))))
                End If
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84744)), ResourceStrings2.GetString2(375713)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84748) Then
                    TypeHolder56.SetValue(ValueEdit2, ValueConverter.Convert(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84752)), ResourceStrings2.GetString2(375713))))
                End If
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84756)), ResourceStrings2.GetString2(375738)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84760) Then
                    Orbit.SetValue(TextField2, DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84764)), ResourceStrings2.GetString2(375738))))
                End If
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84768)), ResourceStrings2.GetString2(375759)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84772) Then
                    Orbit.SetValue(TextField3, DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84776)), ResourceStrings2.GetString2(375759))))
                End If
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84780)), ResourceStrings2.GetString2(375772)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84784) Then
                    Orbit.SetValue(TextField4, DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84788)), ResourceStrings2.GetString2(375772))))
                End If
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84792)), ResourceStrings2.GetString2(375793)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84796) Then
                    ProtectedInstanceHolder059.SetValue(MemoField1, DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84800)), ResourceStrings2.GetString2(375793))))
                End If
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84804)), ResourceStrings2.GetString2(375818)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84808) Then
                    Orbit.SetValue(TextField5, DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84812)), ResourceStrings2.GetString2(375818))))
                End If
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84816)), ResourceStrings2.GetString2(375829)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84820) Then
                    ProtectedInstanceHolder059.SetValue(MemoField2, DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84824)), ResourceStrings2.GetString2(375829))))
                End If
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84828)), ResourceStrings2.GetString2(375840)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84832) Then
                    TypeHolder56.SetValue(ValueEdit3, ValueConverter.Convert(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84836)), ResourceStrings2.GetString2(375840))))
                End If
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84840)), ResourceStrings2.GetString2(375851)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84844) Then
                    ' The numeric editor goes through Convert2 rather than ValueConverter.Convert,
                    ' the same conversion later used for _layoutLimit.
                    SplitterRatios.SetValue(NumericEdit1, InstanceHolder70.Convert2(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84848)), ResourceStrings2.GetString2(375851))))
                End If
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84852)), ResourceStrings2.GetString2(375870)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84856) Then
                    ProtectedInstanceHolder059.SetValue(MemoField3, DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84860)), ResourceStrings2.GetString2(375870))))
                End If
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84864)), ResourceStrings2.GetString2(20632)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84868) Then
                    Orbit.SetValue(TextField6, DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84872)), ResourceStrings2.GetString2(20632))))
                End If
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84876)), ResourceStrings2.GetString2(85543)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84880) Then
                    ' The checkbox state comes from ToBoolean on the raw cell value.
                    SlotHolder028.SetValue(ActiveCheckEdit, PhotoHolder073.ToBoolean(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84884)), ResourceStrings2.GetString2(85543))))
                End If
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84888)), ResourceStrings2.GetString2(85726)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84892) Then
                    ' This value stays in _lastMessage and is compared with each image's first
                    ' column when the image tags are built further down.
                    _lastMessage = DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84896)), ResourceStrings2.GetString2(85726)))
                End If
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84900)), ResourceStrings2.GetString2(367678)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84904) Then
                    ' The guard tests the record's column, but _layoutLimit is read from
                    ' DetailGridView's current value for that column name, not from recordTable.
                    ' The total assignment and the row search below run only inside this guard.
                    _layoutLimit = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetValue(DetailGridView, ResourceStrings2.GetString2(367678)))
                    If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84908)), ResourceStrings2.GetString2(48433)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(84912) Then
                        ProtectedInstanceHolder059.SetValue(TotalEdit, DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84916)), ResourceStrings2.GetString2(48433))))
                    End If
                    ' Scans the detail grid rows, with the start, end offset and step all taken
                    ' from stored numbers, comparing each row's cell with the record's value in
                    ' the same column.
                    For rowIndex = EmbeddedData.ReadInt32(84920) To RowCounter.GetCount(DetailGridView) - EmbeddedData.ReadInt32(84924) Step EmbeddedData.ReadInt32(84936)
                        ' The third argument to AreEqual is a flag derived from a stored number.
                        ' On the first match the row is focused, DetailPanel is invoked and the
                        ' loop stops; if nothing matches, the focus stays as it was.
                        If PopoverHost.AreEqual(NettleHolder.GetCellValue(DetailGridView, rowIndex, ResourceStrings2.GetString2(367678)), SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(recordTable), EmbeddedData.ReadInt32(84928)), ResourceStrings2.GetString2(367678)), EmbeddedData.ReadInt32(84932) <> 0) Then
                            SlotHolder031.SetFocusedRow(DetailGridView, rowIndex)
                            FjordHolder.Invoke(DetailPanel)
                            Exit For
                        End If
                    Next
                End If

                ' The whole command block depends on ExportContext.IsAllowed for a stored button
                ' kind and icon kind; when it returns False, the main grid is neither loaded nor
                ' changed here.
                If ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(84940), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(84944), ExportContext.IconKind)) Then
                    ' LoadGrid fills MainGridControl for the current column index and record id.
                    ' Its result is stored in gridResult.
                    Dim gridResult As Object = PageScraper.LoadGrid(MainGridControl, _columnIndex, _currentRecordId)
                    ' Uses the same 1/0 flag pattern, here on whether MainGridView's row count
                    ' equals a stored number. The two commands run only when that test matches.
                    If If(RowCounter.GetCount(MainGridView) = EmbeddedData.ReadInt32(84948), 1, 0) = EmbeddedData.ReadInt32(84952) Then
                        ' The command text is built by alternating stored fragments with the
                        ' record id, the column index, a formatted date and the id again;
                        ' Cobalt.Concat then joins all the slots in order.
                        parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(84956))
                        parts(EmbeddedData.ReadInt32(84960)) = ResourceStrings2.GetString2(373103)
                        parts(EmbeddedData.ReadInt32(84964)) = InstanceHolder02.ToText(_currentRecordId)
                        parts(EmbeddedData.ReadInt32(84968)) = ResourceStrings2.GetString2(375891)
                        parts(EmbeddedData.ReadInt32(84972)) = InstanceHolder02.ToText(_columnIndex)
                        parts(EmbeddedData.ReadInt32(84976)) = ResourceStrings2.GetString2(42852)
                        ' The date is the DocumentDateEdit value moved by a stored interval kind
                        ' and amount, then formatted with a stored pattern before it is placed
                        ' into the text.
                        parts(EmbeddedData.ReadInt32(84980)) = CommandKind.FormatDate(SharedInstanceHolder072.AddInterval(CType(EmbeddedData.ReadInt32(84984), DateInterval), EmbeddedData.ReadDouble(84988), PhotoHolder128.GetDate(DocumentDateEdit)), ResourceStrings2.GetString2(19945))
                        parts(EmbeddedData.ReadInt32(84996)) = ResourceStrings2.GetString2(62809)
                        parts(EmbeddedData.ReadInt32(85000)) = InstanceHolder02.ToText(_currentRecordId)
                        parts(EmbeddedData.ReadInt32(85004)) = ResourceStrings2.GetString2(376061)
                        commandText = Cobalt.Concat(parts)
                        ' The returned count is compared with a stored minimum. When it falls
                        ' below, a message is shown and Exit Sub leaves at once, which also skips
                        ' the second command, the grid reload, the image load and the PopulateGrid
                        ' call at the end.
                        updateCount = AppStartup.ExecuteCommand(commandText, CType(EmbeddedData.ReadInt32(85008), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(85012), "", Nothing, "", DefaultOptions.Value)
                        If updateCount < EmbeddedData.ReadInt32(85016) Then
                            MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(373533), CType(EmbeddedData.ReadInt32(85020), MsgBoxStyle), SessionSettings.Value)
                            Exit Sub
                        End If
                        ' The second command has the same slot layout as the first. Only the
                        ' fragment after the id, the date offset and the closing fragment differ.
                        parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(85024))
                        parts(EmbeddedData.ReadInt32(85028)) = ResourceStrings2.GetString2(373103)
                        parts(EmbeddedData.ReadInt32(85032)) = InstanceHolder02.ToText(_currentRecordId)
                        parts(EmbeddedData.ReadInt32(85036)) = ResourceStrings2.GetString2(376140)
                        parts(EmbeddedData.ReadInt32(85040)) = InstanceHolder02.ToText(_columnIndex)
                        parts(EmbeddedData.ReadInt32(85044)) = ResourceStrings2.GetString2(42852)
                        parts(EmbeddedData.ReadInt32(85048)) = CommandKind.FormatDate(SharedInstanceHolder072.AddInterval(CType(EmbeddedData.ReadInt32(85052), DateInterval), EmbeddedData.ReadDouble(85056), PhotoHolder128.GetDate(DocumentDateEdit)), ResourceStrings2.GetString2(19945))
                        parts(EmbeddedData.ReadInt32(85064)) = ResourceStrings2.GetString2(62809)
                        parts(EmbeddedData.ReadInt32(85068)) = InstanceHolder02.ToText(_currentRecordId)
                        parts(EmbeddedData.ReadInt32(85072)) = ResourceStrings2.GetString2(376312)
                        commandText = Cobalt.Concat(parts)
                        secondUpdateCount = AppStartup.ExecuteCommand(commandText, CType(EmbeddedData.ReadInt32(85076), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(85080), "", Nothing, "", DefaultOptions.Value)
                        ' A low second count shows the same message, but execution continues, so
                        ' the grid reload, images and property grid still run.
                        If secondUpdateCount < EmbeddedData.ReadInt32(85016) Then
                            MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(373533), CType(EmbeddedData.ReadInt32(85020), MsgBoxStyle), SessionSettings.Value)
                        End If
                        ' Reloads the main grid so it shows whatever the two commands wrote.
                        Dim reloadResult As Object = PageScraper.LoadGrid(MainGridControl, _columnIndex, _currentRecordId)
                    End If
                End If

                ' Image loading has its own IsAllowed check, independent of the command block
                ' above.
                If ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(85084), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(85088), ExportContext.IconKind)) Then
                    ' This query runs on ExportContext.AuthCredentials.Connection rather than on
                    ' the cast connection kind used by the record query. It is again keyed by a
                    ' stored prefix joined with the id text.
                    imageTable = AppStartup.QueryTable(NickelHolder.Concat(ResourceStrings2.GetString2(376393), InstanceHolder02.ToText(_currentRecordId)), ExportContext.AuthCredentials.Connection, "", EmbeddedData.ReadInt32(85092))
                    For imageIndex = EmbeddedData.ReadInt32(85096) To PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(imageTable)) - EmbeddedData.ReadInt32(85100) Step EmbeddedData.ReadInt32(85120)
                        ' The image column is cast to a byte array, turned into an image by
                        ' ToImage, and then cast to Image.
                        stampImage = ImageCaster.Cast(CommandKind.ToImage(ByteArrayCaster.Cast(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(imageTable), imageIndex), ResourceStrings2.GetString2(85717)))))
                        ' The tag has the form: first column text, separator, second column,
                        ' separator, third column, then a stored suffix. The suffix is appended
                        ' only when comparing the first column text with _lastMessage, under a
                        ' stored comparison flag, gives the stored result; otherwise an empty
                        ' string is appended. For example, a row whose first column equals
                        ' _lastMessage gets the suffix and the others do not.
                        SharedHolder064.SetTag(stampImage, InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(NickelHolder.Concat(PhotoHolder080.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(imageTable), imageIndex), ResourceStrings2.GetString2(20649))), ResourceStrings2.GetString2(19826)), SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(imageTable), imageIndex), ResourceStrings2.GetString2(318065))), ResourceStrings2.GetString2(19826)), SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(imageTable), imageIndex), ResourceStrings2.GetString2(318048))), SharedHolder051.Map(SharedHolder048.Compare(PhotoHolder080.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(imageTable), imageIndex), ResourceStrings2.GetString2(20649))), _lastMessage, EmbeddedData.ReadInt32(85104) <> 0) = EmbeddedData.ReadInt32(85108), ResourceStrings2.GetString2(374794), "")))
                        ' Every image is added to the gallery in row order, whether or not it is
                        ' later shown in PhotoEdit.
                        FulcrumHolder.Add(DuneHolder.GetImages(ImageGallery), stampImage)
                        ' Searches the tag for a stored string using a stored compare method, and
                        ' treats the result as a Boolean. When several images match, each match
                        ' replaces PhotoEdit's image, so the last matching row in the table is the
                        ' one left showing.
                        If PhotoHolder073.ToBoolean(SharedHolder26.Find(SlotHolder063.GetTag(stampImage), ResourceStrings2.GetString2(371795), CType(EmbeddedData.ReadInt32(85112), CompareMethod))) Then
                            SharedHolder36.SetImage(PhotoEdit, stampImage)
                            ProtectedHolder125.SetVisible(PhotoEdit, EmbeddedData.ReadInt32(85116) <> 0)
                        End If
                    Next
                End If
            Else
                ' The draft path builds a table of date, integer, decimal and string columns in
                ' that order.
                newTable = DraftTableFactory.Create()
                Dim dateColumn As DataColumn = InstanceHolder110.Add(DualInstanceHolder.GetColumns(newTable), ResourceStrings2.GetString2(20593), ColumnTypeCatalog.FromHandle(DateTimeTypeHandles.TypeHandleOfDateTime()))
                Dim countColumn As DataColumn = InstanceHolder110.Add(DualInstanceHolder.GetColumns(newTable), ResourceStrings2.GetString2(371050), ColumnTypeCatalog.FromHandle(IntTypeHandles.TypeHandleOfInt()))
                Dim amountColumn As DataColumn = InstanceHolder110.Add(DualInstanceHolder.GetColumns(newTable), ResourceStrings2.GetString2(371088), ColumnTypeCatalog.FromHandle(DecimalTypeHandleProvider.GetTypeHandle()))
                InstanceHolder110.Add(DualInstanceHolder.GetColumns(newTable), ResourceStrings2.GetString2(370989), ColumnTypeCatalog.FromHandle(StringTypeHandleProvider.GetTypeHandle()))
                newRow = RowCreator.Create(newTable)
                ' The first row's date is the current time moved by a stored interval and amount.
                ' Its integer column gets a stored number and its text column an empty string. The
                ' decimal column is never set, so it stays DBNull in both rows.
                RowFieldSetter.SetField(newRow, ResourceStrings2.GetString2(20593), SharedInstanceHolder072.AddInterval(CType(EmbeddedData.ReadInt32(85124), DateInterval), EmbeddedData.ReadDouble(85128), ThistleHolder.GetNow()))
                RowFieldSetter.SetField(newRow, ResourceStrings2.GetString2(371050), EmbeddedData.ReadInt32(85136))
                RowFieldSetter.SetField(newRow, ResourceStrings2.GetString2(370989), "")
                SharedHolder1342.Add(SharedInstanceHolder062.GetRows(newTable), newRow)
                ' The second row is built the same way, using its own stored offset and integer
                ' value.
                newRow = RowCreator.Create(newTable)
                RowFieldSetter.SetField(newRow, ResourceStrings2.GetString2(20593), SharedInstanceHolder072.AddInterval(CType(EmbeddedData.ReadInt32(85140), DateInterval), EmbeddedData.ReadDouble(85144), ThistleHolder.GetNow()))
                RowFieldSetter.SetField(newRow, ResourceStrings2.GetString2(371050), EmbeddedData.ReadInt32(85152))
                RowFieldSetter.SetField(newRow, ResourceStrings2.GetString2(370989), "")
                SharedHolder1342.Add(SharedInstanceHolder062.GetRows(newTable), newRow)
                ' Binding newTable replaces whatever data source MainGridControl had before.
                InstanceHolder013.SetValue(MainGridControl, newTable)
                ' In this branch DocumentDateEdit is not assigned, so the start and end dates are
                ' offsets from whatever date that editor already holds.
                TypeHolder132.SetValue(StartDateEdit, SharedInstanceHolder072.AddInterval(CType(EmbeddedData.ReadInt32(85156), DateInterval), EmbeddedData.ReadDouble(85160), PhotoHolder128.GetDate(DocumentDateEdit)))
                TypeHolder132.SetValue(EndDateEdit, SharedInstanceHolder072.AddInterval(CType(EmbeddedData.ReadInt32(85168), DateInterval), EmbeddedData.ReadDouble(85172), PhotoHolder128.GetDate(DocumentDateEdit)))
                ' TotalEdit receives _totalAmount directly, with no conversion applied.
                GasketHolder.SetValue(TotalEdit, _totalAmount)
            End If
            ' Runs after either branch, unless an earlier Exit Sub or an exception skips it.
            ' PopulateGrid receives the repository editors, a stored string, the column index and
            ' the record id.
            Dim populateResult As Object = PageScraper.PopulateGrid(PropertyGrid, _columnIndex, RepositoryTextEdit1, RepositoryCheckEdit1, RepositoryComboBox1, RepositoryTextEdit2, RepositoryDateEdit1, ResourceStrings2.GetString2(55475), _currentRecordId)
        Catch ex As Exception
            ' Any failure inside the Try ends up here and shows the exception's message.
            ' Assignments already made to editors and grids are not undone, so the form can be
            ' left partly filled.
            MessageBoxHelper.ShowMessage(InstanceHolder403.GetMessage(ex), CType(EmbeddedData.ReadInt32(85180), MsgBoxStyle), SessionSettings.Value)
        End Try
    End Sub
End Class
