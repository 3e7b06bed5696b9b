' Prepares the data entry form when it loads. It binds the lookup controls and fills the code
' combo, then, for a record id above a threshold, loads the stored record to get _mode and
' _filterText, sizes the form and calls LoadDataTable. _mode decides whether cmbCode lists codes
' from a query or is disabled while the owner name is looked up. The fetched record is then copied
' into the editors, and a final block reapplies _filterText, _ownerName and _dueDate. Thresholds,
' indexes and flags come from EmbeddedData, and query text and column names come from
' ResourceStrings2.
Partial Public NotInheritable Class DataEntryForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub HandleFormLoad(sender As Object, e As EventArgs)
        Dim dtRecord As DataTable = Nothing
        Dim workArea As Rectangle
        Dim areaSize As Size
        Dim items As Object()

        ' The If(condition, 1, 0) form turns the Boolean into 0 or 1 so it can be compared with an
        ' embedded integer. The same pattern is used for every DBNull check below.
        If If(_recordId > EmbeddedData.ReadInt32(75228), 1, 0) = EmbeddedData.ReadInt32(75232) Then TypeHolder132.Invoke(dtDocumentDate, ThistleHolder.Run())
        PageScraper.ApplyGridSettings(lkpOption, EmbeddedData.ReadInt32(75236))
        ' Both lookups get their data from the same SharedHolder051.Map call on _recordId, so the
        ' primary and secondary sources depend on whether the record is new in the same way.
        PageScraper.BindLookUpData(slkPrimary, PhotoHolder073.Run(SharedHolder051.Map(_recordId < EmbeddedData.ReadInt32(75240), EmbeddedData.ReadInt32(75244) <> 0, EmbeddedData.ReadInt32(75248) <> 0)))
        PageScraper.BindFilteredLookUpData(slkSecondary, EmbeddedData.ReadInt32(75252) <> 0, DefaultHolder55.Run(SharedHolder051.Map(_recordId < EmbeddedData.ReadInt32(75256), EmbeddedData.ReadInt32(75260) <> 0, EmbeddedData.ReadInt32(75264) <> 0)))

        ' Preselects lkpOption from _optionFlags before any record is read. A stored record read
        ' later overwrites this value.
        If _optionFlags > EmbeddedData.ReadInt32(75268) Then
            TypeHolder56.Invoke(lkpOption, _optionFlags)
            SharedInstanceHolder125.Invoke(lkpOption, EmbeddedData.ReadInt32(75272) <> 0)
        End If

        Dim comboItems As DevExpress.XtraEditors.Controls.ComboBoxItemCollection = PhotoHolder015.Invoke(Gorse.Invoke(cmbCode))
        ' The array is sized and indexed by embedded integers, and each slot takes one resource
        ' string. All nine strings are handed to the combo's item collection in a single call.
        items = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(75276))
        items(EmbeddedData.ReadInt32(75280)) = ResourceStrings2.GetString2(131805)
        items(EmbeddedData.ReadInt32(75284)) = ResourceStrings2.GetString2(358862)
        items(EmbeddedData.ReadInt32(75288)) = ResourceStrings2.GetString2(317734)
        items(EmbeddedData.ReadInt32(75292)) = ResourceStrings2.GetString2(317719)
        items(EmbeddedData.ReadInt32(75296)) = ResourceStrings2.GetString2(358877)
        items(EmbeddedData.ReadInt32(75300)) = ResourceStrings2.GetString2(11112)
        items(EmbeddedData.ReadInt32(75304)) = ResourceStrings2.GetString2(15073)
        items(EmbeddedData.ReadInt32(75308)) = ResourceStrings2.GetString2(358898)
        items(EmbeddedData.ReadInt32(75312)) = ResourceStrings2.GetString2(358909)
        ProtectedInstanceHolder004.Invoke(comboItems, items)

        If _recordId > EmbeddedData.ReadInt32(75316) Then
            ' The record id is turned into text and combined with the query template, and the
            ' query runs through AppStartup.QueryTable. Later steps read the cell named by a
            ' resource string from the row chosen by an embedded index.
            dtRecord = AppStartup.QueryTable(NickelHolder.Run(ResourceStrings2.GetString2(358920), InstanceHolder02.Run(_recordId)), CType(EmbeddedData.ReadInt32(75320), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(75324))
            ' Only when this check on the result passes are _mode and _filterText taken from the
            ' record. Otherwise they keep their earlier values, and that decides the branch taken
            ' below.
            If PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(dtRecord)) = EmbeddedData.ReadInt32(75328) Then
                ' _mode is assigned only when the DBNull comparison matches the expected flag, so
                ' a null cell leaves the current mode in place.
                If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75332)), ResourceStrings2.GetString2(359009)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(75336) Then _mode = InstanceHolder70.Convert2(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75340)), ResourceStrings2.GetString2(359009)))
                If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75344)), ResourceStrings2.GetString2(54795)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(75348) Then _filterText = DefaultHolder55.Run(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75352)), ResourceStrings2.GetString2(54795)))
            End If
            ' The form height is set first, because the placement below subtracts a measurement of
            ' the form from the size of the primary screen's working area.
            ProtectedInstanceHolder013.Invoke(Me, EmbeddedData.ReadInt32(75356))
            workArea = SharedHolder1102.Invoke(TypeHolder105.Invoke(ScreenSource.Primary))
            areaSize = TypeHolder93.Run(workArea)
            ' The difference is divided by an embedded double and converted to Integer by CInt,
            ' which places the form relative to the working area.
            SlotHolder072.Invoke(Me, CInt(Mantle.Run((SharedInstanceHolder111.Run(areaSize) - SingletonHolder16.Invoke(Me)) / EmbeddedData.ReadDouble(75360))))
            ' Runs after the size is set and only for records above the threshold.
            LoadDataTable()
        End If

        ' In this mode cmbCode stays editable and gets one item per row of the code query, added
        ' after the nine fixed items.
        If _mode = EmbeddedData.ReadInt32(75368) Then
            Dim dtCodes As DataTable = AppStartup.QueryTable(ResourceStrings2.GetString2(359030), CType(EmbeddedData.ReadInt32(75372), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(75376))
            ' The loop's start, end offset and step all come from EmbeddedData, and the end
            ' depends on the code table's result.
            For i As Integer = EmbeddedData.ReadInt32(75380) To PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(dtCodes)) - EmbeddedData.ReadInt32(75384) Step EmbeddedData.ReadInt32(75392)
                ListPopulator.Invoke(PhotoHolder015.Invoke(Gorse.Invoke(cmbCode)), ValueConverter.Run(PrintSettings.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtCodes), i), EmbeddedData.ReadInt32(75388))))
            Next
        Else
            ControlEnabler.Invoke(cmbCode, EmbeddedData.ReadInt32(75396) <> 0)
            ' Single quotes in _filterText are doubled, and Nothing becomes an empty string,
            ' before it is inserted into the query text. The result replaces dtRecord, so the
            ' record steps below read this query and not the one run earlier.
            dtRecord = AppStartup.QueryTable(SharedHolder432.Run(ResourceStrings2.GetString2(359420), If(_filterText, "").Replace("'", "''"), ResourceStrings2.GetString2(359513), InstanceHolder02.Run(_mode)), CType(EmbeddedData.ReadInt32(75400), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(75404))
            ' _ownerName changes only when the result check passes. Otherwise txtOwner shows
            ' whatever _ownerName already held.
            If PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(dtRecord)) = EmbeddedData.ReadInt32(75408) Then _ownerName = PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75412)), ResourceStrings2.GetString2(20632)))
            Orbit.Invoke(txtOwner, _ownerName)
        End If

        ' The record fields are copied into the editors only when the _recordId comparison
        ' matches. The nested check then requires the current dtRecord to pass the same kind of
        ' result check.
        If If(_recordId < EmbeddedData.ReadInt32(75416), 1, 0) = EmbeddedData.ReadInt32(75420) Then
            If PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(dtRecord)) = EmbeddedData.ReadInt32(75424) Then
                ' Any exception while filling the controls is caught and dropped. The controls set
                ' before the failure keep their values and the form still opens.
                Try
                    TypeHolder56.Invoke(lkpOption, PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75428)), ResourceStrings2.GetString2(16747))))
                    SharedInstanceHolder125.Invoke(lkpOption, EmbeddedData.ReadInt32(75432) <> 0)
                    ' The primary lookup is chosen when its column is set. The secondary lookup is
                    ' tried only when the primary cell fails the DBNull check, and only then is
                    ' rgSource changed.
                    If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75436)), ResourceStrings2.GetString2(359548)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(75440) Then
                        TypeHolder56.Invoke(slkPrimary, ValueConverter.Run(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75444)), ResourceStrings2.GetString2(359548))))
                    Else
                        If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75448)), ResourceStrings2.GetString2(359575)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(75452) Then
                            TypeHolder56.Invoke(slkSecondary, ValueConverter.Run(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75456)), ResourceStrings2.GetString2(359575))))
                            SplitterRatios.Invoke(rgSource, EmbeddedData.ReadInt32(75460))
                        End If
                    End If
                    ' The value for rgSource is taken from whichever lookup matches the selected
                    ' source, so it must run after both lookups are set.
                    If LightHost.Invoke(rgSource) = EmbeddedData.ReadInt32(75464) Then
                        InstanceHolder862.Invoke(rgSource, ReaderHost.Invoke(slkPrimary))
                    Else
                        InstanceHolder862.Invoke(rgSource, ReaderHost.Invoke(slkSecondary))
                    End If
                    Orbit.Invoke(cmbCode, PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75468)), ResourceStrings2.GetString2(54795))))
                    InstanceHolder332.Invoke(txtDescription, PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75472)), ResourceStrings2.GetString2(88198))))
                    SharedInstanceHolder125.Invoke(cmbCode, EmbeddedData.ReadInt32(75476) <> 0)
                    ' The date cell is read twice: once through SharedHolder021 for the editor's
                    ' date and once through ValueConverter for a second property.
                    TypeHolder132.Invoke(dtDocumentDate, SharedHolder021.Run(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75480)), ResourceStrings2.GetString2(20593))))
                    InstanceHolder862.Invoke(dtDocumentDate, ValueConverter.Run(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75484)), ResourceStrings2.GetString2(20593))))
                    Orbit.Invoke(txtOwner, PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75488)), ResourceStrings2.GetString2(20632))))
                    ' When the note cell fails the check, a fixed resource string is put in
                    ' txtNote instead.
                    If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75492)), ResourceStrings2.GetString2(359592)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(75496) Then
                        InstanceHolder332.Invoke(txtNote, PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75500)), ResourceStrings2.GetString2(359592))))
                    Else
                        InstanceHolder332.Invoke(txtNote, ResourceStrings2.GetString2(359605))
                    End If
                    ' The checkbox takes two values from the same cell. The export and print
                    ' buttons are updated only when SharedHolder97 reports true for chkOption.
                    SlotHolder028.Invoke(chkOption, PhotoHolder073.Run(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75504)), ResourceStrings2.GetString2(322808))))
                    InstanceHolder862.Invoke(chkOption, ValueConverter.Run(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75508)), ResourceStrings2.GetString2(322808))))
                    If SharedHolder97.Invoke(chkOption) Then
                        ControlEnabler.Invoke(btnExport, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(75512), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(75516), ExportContext.IconKind)))
                        ' btnPrint follows btnExport's state, so it must be set after btnExport.
                        ControlEnabler.Invoke(btnPrint, SharedHolder041.Invoke(btnExport))
                    End If
                    If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75520)), ResourceStrings2.GetString2(359618)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(75524) Then ProtectedInstanceHolder059.Invoke(txtReference, DefaultHolder55.Run(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dtRecord), EmbeddedData.ReadInt32(75528)), ResourceStrings2.GetString2(359618))))
                Catch ex As Exception
                End Try
            Else
                ' The message is shown only for ids above the threshold, so a new record with no
                ' matching data opens without a prompt.
                If _recordId > EmbeddedData.ReadInt32(75532) Then
                    MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(359625), CType(EmbeddedData.ReadInt32(75536), MsgBoxStyle), SessionSettings.Value)
                End If
            End If
        End If

        ' And, not AndAlso, is used here, so both comparisons are evaluated. This block runs after
        ' the record has been loaded, so its values override what the record set.
        If _mode > EmbeddedData.ReadInt32(75540) And If(SharedHolder048.Run(_filterText, "", EmbeddedData.ReadInt32(75544) <> 0) = EmbeddedData.ReadInt32(75548), 1, 0) = EmbeddedData.ReadInt32(75552) Then
            Orbit.Invoke(cmbCode, _filterText)
            SharedInstanceHolder125.Invoke(cmbCode, EmbeddedData.ReadInt32(75556) <> 0)
            Orbit.Invoke(txtOwner, _ownerName)
            ' The date is applied only when both _dueDate comparisons pass, one against a value
            ' parsed from a resource string. Otherwise the date from the record or from the start
            ' of the method stays.
            If If(QuartzHolder.Run(_dueDate), 1, 0) = EmbeddedData.ReadInt32(75560) And SharedHolder1472.Run(_dueDate, Vortex.Run(ResourceStrings2.GetString2(19924))) > EmbeddedData.ReadInt32(75564) Then TypeHolder132.Invoke(dtDocumentDate, _dueDate)
        End If
    End Sub

End Class
