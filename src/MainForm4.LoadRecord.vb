' Fills the form for the owner in _ownerId using three queries. The first result feeds MainGrid
' and the header edit boxes. A record id and index read from that result key the second query,
' which feeds DetailGrid. The third query supplies _limit. Editing rights come from
' DocumentFormatEnum.IsAllowed checks and are applied to each edit box, EditPanel, a menu entry
' and the grids' behaviour options. On any failure, the three tables go to ExceptionReporter and
' the exception is rethrown.
Partial Public NotInheritable Class MainForm4
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The whole body sits in one Try, so any failed query, conversion or control update reaches
    ''' the report in the Catch. The method returns nothing and works only through fields and
    ''' controls.
    ''' </summary>
    Private Sub LoadRecord(ByVal sender As Object, ByVal e As EventArgs)
        ' All three tables start as Nothing so the Catch can pass them even when a query has not
        ' yet returned. A table not yet loaded reaches the report as Nothing.
        Dim q As DataTable = Nothing, r As DataTable = Nothing, s As DataTable = Nothing
        Try
            ' Main query: stored text followed by _ownerId as text, run with a stored connection
            ' kind and integer option. This single result is read repeatedly below for the grid,
            ' the header fields and the null tests.
            q = AppStartup.QueryTable(NickelHolder.Concat(StringTable.GetString(337199), InstanceHolder02.ToText(_ownerId)), CType(EmbeddedData.ReadInt32(65400), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(65404))
            CameraHost.SetSource(MainGrid, q)
            ' The row count is compared with a stored number, the match is turned into 1 or 0, and
            ' that is compared with a second stored number. The sense of t therefore depends on
            ' those two values. When t is True, only the message follows; apart from MainGrid's
            ' new source, every field, flag and option keeps its previous state.
            Dim t As Boolean = If(PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(q)) = EmbeddedData.ReadInt32(65408), 1, 0) = EmbeddedData.ReadInt32(65412)
            If t Then
                ' After the message the method ends; nothing below runs for this result.
                Dim y As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(339949), CType(EmbeddedData.ReadInt32(65416), MsgBoxStyle), SessionSettings.Value)
            Else
                ' _recordId and _activeIndex are read from rows of q at stored indexes. They must
                ' be set before the detail query and the caption below, because both embed their
                ' text.
                _recordId = InstanceHolder70.Convert2(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65420)), StringTable.GetString(16747)))
                _activeIndex = InstanceHolder402.Convert(PhotoHolder080.GetValue(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65424)), StringTable.GetString(84634))))
                ' Detail query built from stored text, _recordId, more stored text and
                ' _activeIndex. DetailGrid's rows therefore follow the key just read; stale values
                ' here would load another record's details.
                s = AppStartup.QueryTable(SharedHolder432.Concat(StringTable.GetString(339990), InstanceHolder02.ToText(_recordId), StringTable.GetString(340095), InstanceHolder02.ToText(_activeIndex)), CType(EmbeddedData.ReadInt32(65428), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(65432))
                InstanceHolder013.SetSource(DetailGrid, s)

                ' Each test-and-set pair copies one column of q into an edit box. The null test is
                ' again turned into 1 or 0 and compared with a stored number. When the test fails,
                ' the edit box is not cleared and keeps its current contents, so Edit1 and Edit2
                ' may still hold earlier text when they are read further down.
                t = If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65436)), StringTable.GetString(85407)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(65440)
                ' Edit1 and Edit8 go through Orbit.SetValue with their own conversions, while
                ' Edit2 to Edit7 share TypeHolder132.SetValue and SharedHolder021.Convert. Moving
                ' a column between these groups means changing its setter and converter together.
                If t Then Orbit.SetValue(Edit1, DefaultHolder55.Convert(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65444)), StringTable.GetString(85407))))
                t = If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65448)), StringTable.GetString(85443)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(65452)
                If t Then TypeHolder132.SetValue(Edit2, SharedHolder021.Convert(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65456)), StringTable.GetString(85443))))
                t = If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65460)), StringTable.GetString(85222)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(65464)
                If t Then TypeHolder132.SetValue(Edit3, SharedHolder021.Convert(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65468)), StringTable.GetString(85222))))
                t = If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65472)), StringTable.GetString(84536)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(65476)
                If t Then TypeHolder132.SetValue(Edit4, SharedHolder021.Convert(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65480)), StringTable.GetString(84536))))
                t = If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65484)), StringTable.GetString(83104)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(65488)
                If t Then TypeHolder132.SetValue(Edit5, SharedHolder021.Convert(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65492)), StringTable.GetString(83104))))
                t = If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65496)), StringTable.GetString(85152)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(65500)
                If t Then TypeHolder132.SetValue(Edit6, SharedHolder021.Convert(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65504)), StringTable.GetString(85152))))
                t = If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65508)), StringTable.GetString(84683)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(65512)
                If t Then TypeHolder132.SetValue(Edit7, SharedHolder021.Convert(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65516)), StringTable.GetString(84683))))
                t = If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65520)), StringTable.GetString(79386)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(65524)
                If t Then Orbit.SetValue(Edit8, PhotoHolder080.GetValue(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65528)), StringTable.GetString(79386))))

                ' Form caption: stored text, _recordId, stored text, _activeIndex. This is the
                ' same key that drives the detail query.
                SlotHolder008.SetText(Me, SharedHolder432.Concat(StringTable.GetString(340118), InstanceHolder02.ToText(_recordId), StringTable.GetString(340167), InstanceHolder02.ToText(_activeIndex)))
                ' ActionItem1, and the MenuBar item at a stored index, get flags from IsAllowed.
                ' Each call takes a button kind and an icon kind cast from stored integers.
                TypeHolder115.SetFlag(ActionItem1, DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65532), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65536), DocumentFormatEnum.IconKind)))
                SharedHolder111.SetFlag(HazelHolder.GetItem(AnchorHolder.GetItems(MenuBar), EmbeddedData.ReadInt32(65540)), DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65544), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65548), DocumentFormatEnum.IconKind)))
                ' AccessChecker.Check receives MainGrid, the form's name, two Booleans from stored
                ' integers (non-zero is True) and a check mode. Its result is kept in dk.
                Dim dk As Boolean = AccessChecker.Check(MainGrid, SharedInstanceHolder040.GetName(Me), EmbeddedData.ReadInt32(65552) <> 0, EmbeddedData.ReadInt32(65556) <> 0, CType(EmbeddedData.ReadInt32(65560), AccessChecker.CheckMode))

                ' Unlike the earlier tests, t here is the raw null test, so the first branch runs
                ' exactly when the column is DBNull. A null column's edit box gets the Or of two
                ' IsAllowed checks, compared with a stored number; a filled one uses a single
                ' check. The same pattern repeats for Edit2 through Edit7; Edit8 gets no flag in
                ' this method.
                t = SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65564)), StringTable.GetString(85407)) Is DBNull.Value
                If t Then
                    SharedInstanceHolder125.SetFlag(Edit1, If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65568), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65572), DocumentFormatEnum.IconKind)) Or DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65576), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65580), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(65584))
                Else
                    SharedInstanceHolder125.SetFlag(Edit1, If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65588), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65592), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(65596))
                End If
                t = SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65600)), StringTable.GetString(85443)) Is DBNull.Value
                If t Then
                    SharedInstanceHolder125.SetFlag(Edit2, If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65604), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65608), DocumentFormatEnum.IconKind)) Or DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65612), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65616), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(65620))
                Else
                    SharedInstanceHolder125.SetFlag(Edit2, If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65624), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65628), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(65632))
                End If
                t = SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65636)), StringTable.GetString(85222)) Is DBNull.Value
                If t Then
                    SharedInstanceHolder125.SetFlag(Edit3, If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65640), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65644), DocumentFormatEnum.IconKind)) Or DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65648), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65652), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(65656))
                Else
                    SharedInstanceHolder125.SetFlag(Edit3, If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65660), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65664), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(65668))
                End If
                t = SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65672)), StringTable.GetString(84536)) Is DBNull.Value
                If t Then
                    SharedInstanceHolder125.SetFlag(Edit4, If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65676), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65680), DocumentFormatEnum.IconKind)) Or DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65684), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65688), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(65692))
                Else
                    SharedInstanceHolder125.SetFlag(Edit4, If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65696), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65700), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(65704))
                End If
                t = SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65708)), StringTable.GetString(83104)) Is DBNull.Value
                If t Then
                    SharedInstanceHolder125.SetFlag(Edit5, If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65712), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65716), DocumentFormatEnum.IconKind)) Or DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65720), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65724), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(65728))
                Else
                    SharedInstanceHolder125.SetFlag(Edit5, If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65732), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65736), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(65740))
                End If
                t = SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65744)), StringTable.GetString(85152)) Is DBNull.Value
                If t Then
                    SharedInstanceHolder125.SetFlag(Edit6, If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65748), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65752), DocumentFormatEnum.IconKind)) Or DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65756), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65760), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(65764))
                Else
                    SharedInstanceHolder125.SetFlag(Edit6, If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65768), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65772), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(65776))
                End If
                t = SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(q), EmbeddedData.ReadInt32(65780)), StringTable.GetString(84683)) Is DBNull.Value
                If t Then
                    SharedInstanceHolder125.SetFlag(Edit7, If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65784), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65788), DocumentFormatEnum.IconKind)) Or DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65792), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65796), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(65800))
                Else
                    SharedInstanceHolder125.SetFlag(Edit7, If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65804), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65808), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(65812))
                End If

                ' EditPanel is enabled when either of two IsAllowed checks passes, regardless of
                ' which columns were null.
                ControlEnabler.SetEnabled(EditPanel, DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65816), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65820), DocumentFormatEnum.IconKind)) Or DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65824), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65828), DocumentFormatEnum.IconKind)))

                ' Edit1 and Edit2 are read back after being filled above, so this must stay after
                ' those copies. Each text is compared with an empty string, with comparison
                ' options from a stored integer. The result is turned into 1 or 0 and compared
                ' with stored numbers, and t is True if either edit passes. The branch then picks
                ' one IsAllowed check, or an Or of two, for MainGrid's and SubGrid's behaviour
                ' flags.
                t = If(SharedHolder048.Compare(ReaderHost.GetText(Edit1), "", EmbeddedData.ReadInt32(65832) <> 0) = EmbeddedData.ReadInt32(65836), 1, 0) = EmbeddedData.ReadInt32(65840) Or If(SharedHolder048.Compare(EditReader.GetText(Edit2), "", EmbeddedData.ReadInt32(65844) <> 0) = EmbeddedData.ReadInt32(65848), 1, 0) = EmbeddedData.ReadInt32(65852)
                If t Then
                    GridColumnBinder.SetFlag(SharedHolder86.GetOptionsBehavior(MainGrid), DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65856), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65860), DocumentFormatEnum.IconKind)))
                    CellValueBinder.SetFlag(SlotHolder054.GetOptionsBehavior(SubGrid), DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65864), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65868), DocumentFormatEnum.IconKind)))
                Else
                    GridColumnBinder.SetFlag(SharedHolder86.GetOptionsBehavior(MainGrid), DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65872), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65876), DocumentFormatEnum.IconKind)) Or DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65880), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65884), DocumentFormatEnum.IconKind)))
                    CellValueBinder.SetFlag(SlotHolder054.GetOptionsBehavior(SubGrid), DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65888), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65892), DocumentFormatEnum.IconKind)) Or DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65896), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65900), DocumentFormatEnum.IconKind)))
                End If
                ' LinkedGrid copies the flag MainGrid has just received, so this line must follow
                ' the branch above. Placed earlier, it would copy MainGrid's setting from before
                ' this load.
                GridColumnBinder.SetFlag(SharedHolder86.GetOptionsBehavior(LinkedGrid), ProtectedHolder133.GetFlag(SharedHolder86.GetOptionsBehavior(MainGrid)))

                ' AmountEdit is updated from AppStartup.FetchContent. The call receives two stored
                ' strings, a key made of the form's name plus stored text, and AmountEdit's
                ' current value as text. The result is converted the same way as _activeIndex and
                ' written back.
                ProtectedInstanceHolder013.SetValue(AmountEdit, InstanceHolder402.Convert(AppStartup.FetchContent(StringTable.GetString(17421), StringTable.GetString(17442), NickelHolder.Concat(SharedInstanceHolder040.GetName(Me), StringTable.GetString(336060)), InstanceHolder02.ToText(SingletonHolder16.GetValue(AmountEdit)))))

                ' Third query, keyed again by _ownerId rather than by the record id. Its result r
                ' is used only when its row count equals a stored number.
                r = AppStartup.QueryTable(NickelHolder.Concat(StringTable.GetString(340194), InstanceHolder02.ToText(_ownerId)), CType(EmbeddedData.ReadInt32(65904), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(65908))
                t = PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(r)) = EmbeddedData.ReadInt32(65912)
                If t Then
                    ' When the count does not match, _limit, PaymentEdit and PaymentCheck keep
                    ' their current state. Otherwise, _limit comes from a row of r, PaymentEdit's
                    ' visibility follows an IsAllowed check, and PaymentCheck is shown when its
                    ' stored integer is non-zero.
                    _limit = InstanceHolder402.Convert(PhotoHolder080.GetValue(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(r), EmbeddedData.ReadInt32(65916)), StringTable.GetString(20649))))
                    ProtectedHolder125.SetVisible(PaymentEdit, DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(65920), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(65924), DocumentFormatEnum.IconKind)))
                    ProtectedHolder125.SetVisible(PaymentCheck, EmbeddedData.ReadInt32(65928) <> 0)
                End If
            End If
        Catch hi As Exception
            ' The reporter gets the exception, the form, the event arguments and all three tables.
            ' Throw then rethrows the same exception with its original stack trace, so callers
            ' still see the failure.
            ExceptionReporter.Report(hi, Me, sender, e, q, r, s)
            Throw
        End Try
    End Sub

End Class
