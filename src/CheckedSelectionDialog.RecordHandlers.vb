' Handles three dialog actions against a database and the form's editors, all keyed by _recordId.
' OnDeleteClick asks for confirmation in a message box. If the answer does not equal a stored
' value, it runs a command whose text ends with _recordId and then closes the form.
' LoadSelectedImages passes each file picked in ImageFileDialog through ImageProcessor and shows
' the result in PreviewPicture. LoadRecord fills GroupCombo and ListLookup from two queries, then
' copies one record's columns into the editors, _currentListName and _currentGroupName. Every
' handler reports its locals through ErrorReporter and rethrows.
Partial Public NotInheritable Class CheckedSelectionDialog
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnDeleteClick(sender As Object, e As EventArgs)
        ' Starts at zero, so a failure before the command runs reports zero affected rows.
        Dim affectedRows As Integer = 0
        Try
            ' The message box style and the answer it is compared with both come from
            ' EmbeddedData, so the command runs on any answer other than that stored value.
            If CInt(MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(93653), CType(EmbeddedData.ReadInt32(16324), MsgBoxStyle), SessionSettings.Value)) <> EmbeddedData.ReadInt32(16328) Then
                ' The command's result is kept only so the error report can show it.
                affectedRows = AppStartup.ExecuteCommand(NickelHolder.Concat2(ResourceStrings2.GetString2(93716), InstanceHolder02.ToText(_recordId)), CType(EmbeddedData.ReadInt32(16332), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(16336), "", Nothing, "", DefaultOptions.Value)
                ' The form closes only after the command returns; if the command throws, the catch
                ' runs instead and the form stays open.
                SharedHolder042.CloseForm(Me)
            End If
        Catch ex As Exception
            ' The reporter gets the row count reached so far, and the rethrow still passes the
            ' exception on to the caller.
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, affectedRows)
            Throw
        End Try
    End Sub

    Private Sub LoadSelectedImages(sender As Object, e As EventArgs)
        ' These locals are declared outside the Try so the catch can report the file, image and
        ' path being handled when a failure occurred.
        Dim fileName As String = Nothing
        Dim picture As Image = Nothing
        Dim savedPath As String = Nothing
        Try
            ProtectedHolder37.SetFlag(ImageFileDialog, EmbeddedData.ReadInt32(16340) <> 0)
            SharedHolder116.SetOption(ImageFileDialog, EmbeddedData.ReadInt32(16344) <> 0)
            SharedHolder67.SetFilter(ImageFileDialog, ResourceStrings2.GetString2(93797))
            ' The file name is cleared on each call, so an earlier selection is not offered again.
            FeldsparHolder.SetFileName(ImageFileDialog, "")
            Dim dialogAnswer As DialogResult = ProtectedHolder65.ShowDialog(ImageFileDialog)
            Dim index As Integer
            Dim fileNames As String() = MarshHolder.GetFileNames(ImageFileDialog)
            index = EmbeddedData.ReadInt32(16348)
            ' Files are handled in order, so after several successful loads PreviewPicture shows
            ' the last one.
            Do While index < StringArrayHelper.GetLength(fileNames)
                fileName = fileNames(index)
                ' Each pass starts from the shared PictureHolder97.Picture, and previous records
                ' that object for the Finally block.
                picture = PictureHolder97.Picture
                ' ImageProcessor returns the path of its output, and later steps work only with
                ' that path.
                savedPath = ImageProcessor.Process(fileName, "", "", "", "", "", "", "", ResourceStrings2.GetString2(93894), CType(EmbeddedData.ReadInt32(16352), ImageProcessor.ImageKind), EmbeddedData.ReadInt32(16356) <> 0, "", EmbeddedData.ReadInt32(16360) <> 0)
                Dim previous As Image = picture
                Dim matches As Boolean
                Try
                    ' The comparison of savedPath with an empty string becomes 1 or 0 and is
                    ' checked against stored values, so those values decide whether the path is
                    ' loaded.
                    matches = (If(SharedHolder048.CompareText(savedPath, "", EmbeddedData.ReadInt32(16364) <> 0) = EmbeddedData.ReadInt32(16368), 1, 0) = EmbeddedData.ReadInt32(16372))
                    If matches Then
                        picture = DefaultHolder23.LoadImage(savedPath)
                        ' The tag joins a resource string, the file-name part of savedPath, a
                        ' second resource string and the extension part.
                        SharedHolder064.SetTag(picture, SharedHolder432.Concat4(ResourceStrings2.GetString2(93901), CommandKind.GetNamePart(savedPath), ResourceStrings2.GetString2(19826), CommandKind.GetExtensionPart(savedPath)))
                        SharedHolder36.SetImage(PreviewPicture, picture)
                    End If
                Finally
                    ' This runs even when loading throws, and disposes previous depending on
                    ' whether it is still the same object as PictureHolder97.Picture.
                    matches = (If(previous Is PictureHolder97.Picture, 1, 0) = EmbeddedData.ReadInt32(16376))
                    If matches Then TypeHolder16.DisposeImage(previous)
                End Try
                index = index + EmbeddedData.ReadInt32(16380)
            Loop
        Catch ex As Exception
            ' The reporter receives the last file name, image and processed path seen.
            ErrorReporter.HandleImageLoadError(ex, Me, sender, e, fileName, picture, savedPath)
            Throw
        End Try
    End Sub

    Private Sub LoadRecord(sender As Object, e As EventArgs)
        Dim table As DataTable = Nothing
        Dim rowIndex As Integer = 0
        Dim picture As Image = Nothing
        Dim part As String = Nothing
        Dim itemIndex As Integer = 0
        Try
            ' The first query only supplies the GroupCombo item list, read from a single column of
            ' each row.
            table = AppStartup.QueryTable(ResourceStrings2.GetString2(93912), CType(EmbeddedData.ReadInt32(16384), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(16388))
            Dim firstRow As Integer = EmbeddedData.ReadInt32(16392)
            ' The loop bounds are inclusive, running from a stored start to the row count minus a
            ' stored offset.
            Dim lastRow As Integer = PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) - EmbeddedData.ReadInt32(16396)
            rowIndex = firstRow
            Do While rowIndex <= lastRow
                ListPopulator.AddItem(PhotoHolder015.GetItems(Gorse.GetProperties(GroupCombo)), ValueConverter.Convert(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), rowIndex), ResourceStrings2.GetString2(21270))))
                rowIndex = rowIndex + EmbeddedData.ReadInt32(16400)
            Loop

            table = AppStartup.QueryTable(ResourceStrings2.GetString2(94082), CType(EmbeddedData.ReadInt32(16404), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(16408))
            ' The second query's table becomes the data source of ListLookup's properties, so the
            ' list is loaded before its edit value is set below.
            Cedar.SetDataSource(ProtectedInstanceHolder060.GetProperties(ListLookup), table)
            ' The table variable is reused; this third query's text ends with _recordId and
            ' supplies every value read below.
            table = AppStartup.QueryTable(NickelHolder.Concat2(ResourceStrings2.GetString2(94201), InstanceHolder02.ToText(_recordId)), CType(EmbeddedData.ReadInt32(16412), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(16416))
            ' The editors are filled only when the row count equals a stored value; otherwise they
            ' keep their current contents.
            Dim found As Boolean = PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(16420)
            If found Then
                Orbit.SetText(TitleEdit, DefaultHolder55.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(16424)), ResourceStrings2.GetString2(21345))))
                SplitterRatios.SetValue(RatioEdit, InstanceHolder70.Convert2(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(16428)), ResourceStrings2.GetString2(17442))))
                Orbit.SetText(GroupCombo, DefaultHolder55.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(16432)), ResourceStrings2.GetString2(21270))))
                ' _currentListName reads the same column that later becomes ListLookup's edit
                ' value.
                _currentListName = DefaultHolder55.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(16436)), ResourceStrings2.GetString2(27478)))

                Dim source As Object = SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(16440)), ResourceStrings2.GetString2(94286))
                Dim memberName As String = ResourceStrings2.GetString2(94303)
                Dim arguments As Object() = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(16444))
                arguments(EmbeddedData.ReadInt32(16448)) = ResourceStrings2.GetString2(19826)
                arguments(EmbeddedData.ReadInt32(16452)) = ResourceStrings2.GetString2(35428)
                ' The group name comes from a late-bound call on the column value, naming the
                ' member and both string arguments through resource strings, so the member is
                ' resolved at run time.
                _currentGroupName = DefaultHolder55.ToText(InstanceHolder101.LateGet(source, Nothing, memberName, arguments, Nothing, Nothing, DefaultBinder.Value))

                ListSetter.SetEditValue(ListLookup, ValueConverter.Convert(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(16456)), ResourceStrings2.GetString2(27478))))
                ' The whole group text is set as the edit value before individual items are
                ' checked.
                ListSetter.SetEditValue(CheckedItemsEdit, _currentGroupName)

                Dim groupText As String = _currentGroupName
                Dim separators As Char() = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(16460))
                separators(EmbeddedData.ReadInt32(16464)) = ChrW(EmbeddedData.ReadInt32(16468))
                ' The group text is split on one separator character built from a stored code.
                Dim parts As String() = InstanceHolder773.Split(groupText, separators)
                Dim partIndex As Integer = EmbeddedData.ReadInt32(16472)
                Do While partIndex < StringArrayHelper.GetLength(parts)
                    part = parts(partIndex)
                    Dim firstItem As Integer = EmbeddedData.ReadInt32(16476)
                    ' The item count is read again for each part, and the inclusive bounds are
                    ' taken from stored values.
                    Dim lastItem As Integer = SharedInstanceHolder058.GetCount(SlotHolder082.GetItems(ProtectedInstanceHolder060.GetProperties(CheckedItemsEdit))) - EmbeddedData.ReadInt32(16480)
                    itemIndex = firstItem
                    Do While itemIndex <= lastItem
                        ' found is reused here as the match flag, with a stored value choosing the
                        ' comparison option.
                        found = PopoverHost.ValueEquals(Heron.GetValue(InstanceHolder024.GetItem(SlotHolder082.GetItems(ProtectedInstanceHolder060.GetProperties(CheckedItemsEdit)), itemIndex)), part, EmbeddedData.ReadInt32(16484) <> 0)
                        ' Only matching items are changed, so items that match no part keep
                        ' whatever check state they already had.
                        If found Then PhotoHolder097.SetCheckState(InstanceHolder024.GetItem(SlotHolder082.GetItems(ProtectedInstanceHolder060.GetProperties(CheckedItemsEdit)), itemIndex), CType(EmbeddedData.ReadInt32(16488), CheckState))
                        itemIndex = itemIndex + EmbeddedData.ReadInt32(16492)
                    Loop
                    partIndex = partIndex + EmbeddedData.ReadInt32(16496)
                Loop

                found = (If(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(16500)), ResourceStrings2.GetString2(20632)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(16504))
                ' The note is set only when the DBNull test on its column matches the stored
                ' value, so NoteEdit otherwise keeps its text.
                If found Then Orbit.SetText(NoteEdit, DefaultHolder55.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(16508)), ResourceStrings2.GetString2(20632))))
                picture = PictureHolder97.Picture
                found = (If(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(16512)), ResourceStrings2.GetString2(21246)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(16516))
                ' The picture column's bytes are converted into an image that replaces the shared
                ' default.
                If found Then picture = ImageCaster.Cast(CommandKind.BytesToImage(ByteArrayCaster.Cast(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(16520)), ResourceStrings2.GetString2(21246)))))
                ' When a record is found, PreviewPicture is always set, either to the shared
                ' default or to the converted image.
                SharedHolder36.SetImage(PreviewPicture, picture)
            End If
            found = _recordId > EmbeddedData.ReadInt32(16524)
            ' ConfirmButton's visibility changes only when _recordId exceeds a stored value;
            ' otherwise it is left as it was.
            If found Then ProtectedHolder125.SetVisible(ConfirmButton, EmbeddedData.ReadInt32(16528) <> 0)
        Catch ex As Exception
            ' The reporter receives the last table, row index, image, part and item index so it
            ' can show where loading stopped.
            ErrorReporter.HandleReportError(ex, Me, sender, e, table, rowIndex, picture, part, itemIndex)
            Throw
        End Try
    End Sub

    Private Sub OnFormLoad(sender As Object, e As EventArgs)
    End Sub
End Class
