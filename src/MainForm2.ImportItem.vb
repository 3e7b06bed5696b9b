' Turns one row of the records grid into an import: ReadFileRecord reads the row's cells into a
' record, splits its amount into up to four tiers and may write a stored byte column to disk.
' ImportItem then stores that record in CurrentRecord and checks it. The checks are its flags, a
' timestamp comparison, whether the file exists and the temp file's size. Each check ends either
' in a message plus ProcessPendingRows, or in setting SelectedChoice, Session.IsActive and
' CurrentMode before preparing DocumentEditor. Those form fields are the state this code shares
' with the rest of the form.
Imports System.IO

Partial Public NotInheritable Class MainForm2
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Loads the grid row at rowIndex into CurrentRecord and, depending on the record's state, date
    ''' and file, either shows a message or prepares DocumentEditor. The optional choice is stored in
    ''' SelectedChoice only on the branches that open the editor.
    ''' </summary>
    Private Sub ImportItem(ByVal rowIndex As Integer, Optional ByVal choice As ExportContext.Choice = CType(21, ExportContext.Choice))
        Dim fi As FileInfo = Nothing
        Dim check As Boolean = ShowWarnings

        ' When ShowWarnings is set, only the message is shown and its answer is discarded. The row
        ' is not read and CurrentRecord keeps whatever it held before.
        If check Then
            Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(474904), CType(EmbeddedData.ReadInt32(134228), MsgBoxStyle), SessionSettings.Value)
        Else
            ' CurrentRecord is cleared first, so a failed read, which returns Nothing, cannot
            ' leave the previous row's record in place.
            CurrentRecord = Nothing
            CurrentRecord = ReadFileRecord(rowIndex)
            check = QuartzHolder.IsEmpty(CurrentRecord)
            ' ProcessPendingRows does not end this method. Control falls through to the checks
            ' below with the empty record.
            If check Then ProcessPendingRows(EmbeddedData.ReadInt32(134232) <> 0)

            ' Or does not short-circuit, so both the numeric field and KullanildiMi are read.
            ' Either one being true is enough to continue.
            check = CurrentRecord.ayarlar_infomasg > EmbeddedData.ReadInt32(134236) Or CurrentRecord.KullanildiMi
            If check Then
                CurrentRecord.RowIndex = rowIndex
                ' The record's timestamp is compared with the reference value from the shared
                ' credentials. Only a result below the stored bound reaches the file and editor
                ' steps; anything else takes the notice branch at the end.
                check = SharedHolder1472.Compare(CurrentRecord.Timestamp, ExportContext.AuthCredentials.ReferenceValue) < EmbeddedData.ReadInt32(134240)
                If check Then
                    ' File existence and the KullanildiMi flag are each turned into 0 or 1 and
                    ' matched against stored values. Both must match for this path to report and
                    ' stop.
                    Dim match As Boolean = (If(CommandKind.FileExists(CurrentRecord.FileName), 1, 0) = EmbeddedData.ReadInt32(134244)) And (If(CurrentRecord.KullanildiMi, 1, 0) = EmbeddedData.ReadInt32(134248))
                    If match Then
                        ShowMessage(ResourceStrings2.GetString2(475074), EmbeddedData.ReadInt32(134252) <> 0, rowIndex)
                        ProcessPendingRows(EmbeddedData.ReadInt32(134256) <> 0)
                    Else
                        match = If(CurrentRecord.KullanildiMi, 1, 0) = EmbeddedData.ReadInt32(134260)
                        If match Then
                            ' The file is looked up by CurrentRecord.FileName inside the temp
                            ' folder, so a file written elsewhere is not what gets measured here.
                            fi = YokeHolder.GetFile(PaperSizes.GetPath(AppPaths.TempFolder), CurrentRecord.FileName)
                            match = FileSizeHelper.GetLength(fi) > EmbeddedData.ReadInt32(134264)
                            If match Then
                                ' The size in the message is the byte length divided by a stored
                                ' divisor and rounded to a stored number of digits, placed between
                                ' two resource strings.
                                ShowMessage(TextFormatter.Concat(ResourceStrings2.GetString2(475129), ApiEndpoints.Format(ObjectConverter.Round(FileSizeHelper.GetLength(fi) / EmbeddedData.ReadDouble(134268), EmbeddedData.ReadInt32(134276))), ResourceStrings2.GetString2(475160)), EmbeddedData.ReadInt32(134280) <> 0, rowIndex)
                                ProcessPendingRows(EmbeddedData.ReadInt32(134284) <> 0)
                            Else
                                ' Choice, session flag and mode are set before the editor is
                                ' touched, so they are already in place whichever of Apply or
                                ' PopulateEditor runs next.
                                SelectedChoice = choice
                                Session.IsActive = EmbeddedData.ReadInt32(134288) <> 0
                                CurrentMode = CType(EmbeddedData.ReadInt32(134292), ExportContext.Mode)
                                ' Apply runs when the editor's document is not the shared
                                ' document. It also runs when the settings check passes.
                                ' PopulateEditor runs only when the documents match and the check
                                ' fails.
                                match = If(ProtectedHolder72.GetDocument(DocumentEditor) Is DocumentHolder.Document, 1, 0) = EmbeddedData.ReadInt32(134296)
                                If match Then
                                    check = If(SharedHolder048.Check(SlotHolder141.GetValue(TypeHolder104.GetValue(DocumentEditor)), ExportContext.EditorSettings, EmbeddedData.ReadInt32(134300) <> 0) = EmbeddedData.ReadInt32(134304), 1, 0) = EmbeddedData.ReadInt32(134308)
                                    If check Then
                                        SingletonHolder49.Apply(DocumentEditor, ExportContext.EditorSettings)
                                    Else
                                        PopulateEditor()
                                    End If
                                Else
                                    SingletonHolder49.Apply(DocumentEditor, ExportContext.EditorSettings)
                                End If
                            End If
                        Else
                            ' Same editor setup as the size-checked branch, run when the flag test
                            ' skips the temp-file size check.
                            SelectedChoice = choice
                            Session.IsActive = EmbeddedData.ReadInt32(134312) <> 0
                            CurrentMode = CType(EmbeddedData.ReadInt32(134316), ExportContext.Mode)
                            match = If(ProtectedHolder72.GetDocument(DocumentEditor) Is DocumentHolder.Document, 1, 0) = EmbeddedData.ReadInt32(134320)
                            If match Then
                                check = If(SharedHolder048.Check(SlotHolder141.GetValue(TypeHolder104.GetValue(DocumentEditor)), ExportContext.EditorSettings, EmbeddedData.ReadInt32(134324) <> 0) = EmbeddedData.ReadInt32(134328), 1, 0) = EmbeddedData.ReadInt32(134332)
                                If check Then
                                    SingletonHolder49.Apply(DocumentEditor, ExportContext.EditorSettings)
                                Else
                                    PopulateEditor()
                                End If
                            Else
                                SingletonHolder49.Apply(DocumentEditor, ExportContext.EditorSettings)
                            End If
                        End If
                    End If
                Else
                    Dim notice As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(475165), CType(EmbeddedData.ReadInt32(134336), MsgBoxStyle), SessionSettings.Value)
                    ' This branch resets SelectedChoice and CurrentMode to stored values but
                    ' leaves Session.IsActive untouched.
                    SelectedChoice = CType(EmbeddedData.ReadInt32(134340), ExportContext.Choice)
                    CurrentMode = CType(EmbeddedData.ReadInt32(134344), ExportContext.Mode)
                End If
            Else
                ' The row argument here comes from EmbeddedData, not from rowIndex.
                ShowMessage(ResourceStrings2.GetString2(475220), EmbeddedData.ReadInt32(134348) <> 0, EmbeddedData.ReadInt32(134352))
                ProcessPendingRows(EmbeddedData.ReadInt32(134356) <> 0)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Builds a record from row rowIndex of RecordsView. CInt narrows rowIndex, so a value outside the Integer
    ''' range throws, and the Catch below then returns Nothing.
    ''' </summary>
    Private Function ReadFileRecord(ByVal rowIndex As Long) As ExportContext.ImportOutcome
        Dim result As ExportContext.ImportOutcome
        Dim record As ExportContext.ImportOutcome
        Dim filePath As String
        Dim table As DataTable

        Try
            record = Nothing
            record.RowIndex = CInt(rowIndex)
            ' Each field is read by column name from RecordsView at the narrowed row index.
            record.Timestamp = SharedHolder021.ToDate(NettleHolder.GetCellValue(RecordsView, CInt(rowIndex), ResourceStrings2.GetString2(20593)))
            Dim amount As Single
            ' The same column is tested again before each optional field, with a different pair of
            ' flags each time, so each of those fields is filled only when its own test passes.
            Dim check As Boolean = PopoverHost.Matches(NettleHolder.GetCellValue(RecordsView, CInt(rowIndex), ResourceStrings2.GetString2(79447)), EmbeddedData.ReadInt32(134360) <> 0, EmbeddedData.ReadInt32(134364) <> 0)
            If check Then
                record.ayarlar_infomasg = InstanceHolder70.Convert2(NettleHolder.GetCellValue(RecordsView, CInt(rowIndex), ResourceStrings2.GetString2(85726)))
            End If
            check = PopoverHost.Matches(NettleHolder.GetCellValue(RecordsView, CInt(rowIndex), ResourceStrings2.GetString2(79447)), EmbeddedData.ReadInt32(134368) <> 0, EmbeddedData.ReadInt32(134372) <> 0)
            If check Then record.Amount = InstanceHolder70.Convert2(NettleHolder.GetCellValue(RecordsView, CInt(rowIndex), ResourceStrings2.GetString2(48433)))
            ' Amount is split into cumulative tiers. Below the first bound it all goes to Tier1.
            ' In each higher band the lower tiers get fixed values and the next tier gets Amount
            ' minus an offset. An amount above every band leaves all tiers unset.
            amount = record.Amount
            check = amount < EmbeddedData.ReadSingle(134376)
            If check Then
                record.Tier1 = record.Amount
            Else
                ' The range test picks one of two stored integers, and only its low byte decides
                ' the band. The outcome therefore depends on the stored values as well as on the
                ' range.
                check = (If(amount >= EmbeddedData.ReadSingle(134380) AndAlso amount <= EmbeddedData.ReadSingle(134384), EmbeddedData.ReadInt32(134392), EmbeddedData.ReadInt32(134388)) And &HFF) <> 0
                If check Then
                    record.Tier1 = EmbeddedData.ReadSingle(134396)
                    record.Tier2 = record.Amount - EmbeddedData.ReadSingle(134400)
                Else
                    Dim secondBand As Integer
                    If amount >= EmbeddedData.ReadSingle(134404) AndAlso amount <= EmbeddedData.ReadSingle(134408) Then secondBand = EmbeddedData.ReadInt32(134416) Else secondBand = EmbeddedData.ReadInt32(134412)
                    check = (secondBand And &HFF) <> 0
                    If check Then
                        record.Tier1 = EmbeddedData.ReadSingle(134420)
                        record.Tier2 = EmbeddedData.ReadSingle(134424)
                        record.Tier3 = record.Amount - EmbeddedData.ReadSingle(134428)
                    Else
                        Dim thirdBand As Integer
                        If amount >= EmbeddedData.ReadSingle(134432) AndAlso amount <= EmbeddedData.ReadSingle(134436) Then thirdBand = EmbeddedData.ReadInt32(134444) Else thirdBand = EmbeddedData.ReadInt32(134440)
                        check = (thirdBand And &HFF) <> 0
                        If check Then
                            record.Tier1 = EmbeddedData.ReadSingle(134448)
                            record.Tier2 = EmbeddedData.ReadSingle(134452)
                            record.Tier3 = EmbeddedData.ReadSingle(134456)
                            record.Tier4 = record.Amount - EmbeddedData.ReadSingle(134460)
                        End If
                    End If
                End If
            End If
            check = PopoverHost.Matches(NettleHolder.GetCellValue(RecordsView, CInt(rowIndex), ResourceStrings2.GetString2(79447)), EmbeddedData.ReadInt32(134464) <> 0, EmbeddedData.ReadInt32(134468) <> 0)
            If check Then record.Title = DefaultHolder55.ToText(NettleHolder.GetCellValue(RecordsView, CInt(rowIndex), ResourceStrings2.GetString2(20632)))
            record.DocumentNo = InstanceHolder70.Convert2(NettleHolder.GetCellValue(RecordsView, CInt(rowIndex), ResourceStrings2.GetString2(16747)))
            record.Notes = DefaultHolder55.ToText(NettleHolder.GetCellValue(RecordsView, CInt(rowIndex), ResourceStrings2.GetString2(35404)))
            check = PopoverHost.Matches(NettleHolder.GetCellValue(RecordsView, CInt(rowIndex), ResourceStrings2.GetString2(79447)), EmbeddedData.ReadInt32(134472) <> 0, EmbeddedData.ReadInt32(134476) <> 0)
            If check Then record.Photo = PhotoHolder080.GetValue(NettleHolder.GetCellValue(RecordsView, CInt(rowIndex), ResourceStrings2.GetString2(85702)))
            check = PopoverHost.Matches(NettleHolder.GetCellValue(RecordsView, CInt(rowIndex), ResourceStrings2.GetString2(79447)), EmbeddedData.ReadInt32(134480) <> 0, EmbeddedData.ReadInt32(134484) <> 0)
            If check Then
                ' The output path is the save folder path with a token replaced by a name built
                ' from DocumentNo, so records with the same DocumentNo map to the same path.
                filePath = TypeHolder78.Replace(SharedHolder151.GetPath(SaveDirectoryProvider.GetFolder()), ResourceStrings2.GetString2(367354), TextFormatter.Concat(ResourceStrings2.GetString2(139984), InstanceHolder02.ToText(record.DocumentNo), ResourceStrings2.GetString2(367345)))
                ' The table is queried by the record's numeric field. One stored row index is then
                ' taken from it, and its byte column is written to filePath.
                table = AppStartup.QueryTable(NickelHolder.Concat(ResourceStrings2.GetString2(475259), InstanceHolder02.ToText(record.ayarlar_infomasg)), CType(EmbeddedData.ReadInt32(134488), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(134492))
                check = CommandKind.WriteFile(ByteArrayCaster.Cast(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(134496)), ResourceStrings2.GetString2(85717))), filePath, EmbeddedData.ReadInt32(134500) <> 0, ResourceStrings2.GetString2(63057))
                If check Then
                    ' FileName is set only after a successful write, so ImportItem's existence and
                    ' size checks see a path that was written.
                    record.FileName = filePath
                Else
                    Dim notice As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(475364), CType(EmbeddedData.ReadInt32(134504), MsgBoxStyle), SessionSettings.Value)
                    ' Returning inside the Try skips the log lines below and hands back an empty
                    ' record after the user has been told.
                    Return Nothing
                End If
            Else
                ' When the test fails, no file is written and FileName stays unset; only
                ' KullanildiMi is set from a stored value.
                record.KullanildiMi = EmbeddedData.ReadInt32(134508) <> 0
            End If
            ' Both log writes happen only on the success path, after the record is complete.
            AppendLogEntry(ResourceStrings2.GetString2(475441))
            DefaultHolder03.Write(NickelHolder.Concat(Atoll.ToText(ThistleHolder.GetValue()), ResourceStrings2.GetString2(475502)))
            result = record
        Catch ex As Exception
            ' Any exception during the read, including the narrowing in CInt, is reported to the
            ' user and yields Nothing. ImportItem detects this with QuartzHolder.IsEmpty.
            Dim notice As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(475573), CType(EmbeddedData.ReadInt32(134512), MsgBoxStyle), SessionSettings.Value)
            result = Nothing
        End Try
        Return result
    End Function

End Class
