' Saves and restores this form's layout, and sets up its note and history controls. HandleFormLoad
' sizes VGridMain from PanelHeader's values. HandleFormClosing may ask the user and cancel the
' close. It then writes six panel and grid values under the form's key, and applies AccessChecker
' settings to both vertical grids, the list view and both toolbars. RestoreSavedState reads those
' six values back under the same keys. It then reapplies the AccessChecker settings and shows note
' alerts for _recordId from database queries. Each handler logs a failure through
' ExceptionReporter and then rethrows it.
Imports DevExpress.XtraEditors

Partial Public NotInheritable Class GridEditForm
    Inherits XtraForm

    Private Sub HandleFormLoad(sender As Object, e As EventArgs)
        Try
            ' Sets VGridMain from PanelHeader's value minus an embedded offset, using the setter
            ' that RestoreSavedState pairs with SingletonHolder16. With a header value of 200 and
            ' an offset of 8, VGridMain gets 192.
            ProtectedInstanceHolder013.Invoke(VGridMain, SingletonHolder16.Invoke(PanelHeader) - EmbeddedData.ReadInt32(111288))
            ' Must run after the previous step, because it reads VGridMain back through
            ' SingletonHolder16 and so sees the value just set. It subtracts the
            ' DiscountCalculator value and a second offset from that result.
            PhotoHolder045.Invoke(VGridMain, SingletonHolder16.Invoke(VGridMain) - DiscountCalculator.Invoke(VGridMain) - EmbeddedData.ReadInt32(111292))
            SingletonHolder29.Invoke(VGridMain, DialogTexts.Invoke(PanelHeader) - EmbeddedData.ReadInt32(111296))
        Catch ex As System.Exception
            ' Logs with the sender and event args, then rethrows so the caller still sees the
            ' failure.
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub HandleFormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs)
        Try
            ' And is not short-circuiting, so both AxleHolder and SharedHolder041 are called on
            ' EditKey every time.
            If SharedHolder041.Invoke(EditKey) And AxleHolder.Invoke(EditKey) Then
                ' The message box result is cast to Integer and compared with an embedded value.
                ' Only a matching answer leads to validation.
                If CInt(MessageBoxHelper.ShowMessage(StringTable.GetString2(424138), CType(EmbeddedData.ReadInt32(111300), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(111304) Then
                    ' The If turns the Boolean from ValidateEntries into 1 or 0 so it can be
                    ' compared with an embedded value. The result of that comparison is passed as
                    ' the cancel flag.
                    Rook.SetCancel(e, If(ValidateEntries(EmbeddedData.ReadInt32(111308) <> 0), 1, 0) = EmbeddedData.ReadInt32(111312))
                End If
            End If
            ' Runs whether or not the close was cancelled above. Each of these six values is
            ' stored under the form's key plus a suffix. RestoreSavedState reads them back with
            ' the same suffixes, so each suffix must stay paired with the same control and
            ' property in both places.
            AppStartup.TrySendContent(StringTable.GetString2(17421), StringTable.GetString2(17442), NickelHolder.Run(SharedInstanceHolder040.Invoke(Me), StringTable.GetString2(424286)), InstanceHolder02.Run(SingletonHolder16.Invoke(PanelHeader)))
            AppStartup.TrySendContent(StringTable.GetString2(17421), StringTable.GetString2(17442), NickelHolder.Run(SharedInstanceHolder040.Invoke(Me), StringTable.GetString2(424303)), InstanceHolder02.Run(SingletonHolder16.Invoke(PanelLeft)))
            AppStartup.TrySendContent(StringTable.GetString2(17421), StringTable.GetString2(17442), NickelHolder.Run(SharedInstanceHolder040.Invoke(Me), StringTable.GetString2(424320)), InstanceHolder02.Run(SingletonHolder16.Invoke(PanelBottom)))
            AppStartup.TrySendContent(StringTable.GetString2(17421), StringTable.GetString2(17442), NickelHolder.Run(SharedInstanceHolder040.Invoke(Me), StringTable.GetString2(424337)), InstanceHolder02.Run(DialogTexts.Invoke(PanelBottom)))
            AppStartup.TrySendContent(StringTable.GetString2(17421), StringTable.GetString2(17442), NickelHolder.Run(SharedInstanceHolder040.Invoke(Me), StringTable.GetString2(424354)), InstanceHolder02.Run(DiscountCalculator.Invoke(VGridMain)))
            AppStartup.TrySendContent(StringTable.GetString2(17421), StringTable.GetString2(17442), NickelHolder.Run(SharedInstanceHolder040.Invoke(Me), StringTable.GetString2(424373)), InstanceHolder02.Run(DiscountCalculator.Invoke(VGridDetail)))
            ' These AccessChecker calls mirror the four at the end of the restore. Each call reads
            ' its own embedded flag and layout-kind values, so the close and restore calls can
            ' differ.
            AccessChecker.ApplyVGrid(VGridMain, SharedInstanceHolder040.Invoke(Me), EmbeddedData.ReadInt32(111316) <> 0, EmbeddedData.ReadInt32(111320) <> 0, CType(EmbeddedData.ReadInt32(111324), AccessChecker.LayoutKind))
            AccessChecker.ApplyView(GridViewList, SharedInstanceHolder040.Invoke(Me), EmbeddedData.ReadInt32(111328) <> 0, EmbeddedData.ReadInt32(111332) <> 0, CType(EmbeddedData.ReadInt32(111336), AccessChecker.LayoutKind))
            AccessChecker.ApplyBars(ToolbarMain, SharedInstanceHolder040.Invoke(Me), EmbeddedData.ReadInt32(111340) <> 0, EmbeddedData.ReadInt32(111344) <> 0)
            AccessChecker.ApplyBars(ToolbarDetail, SharedInstanceHolder040.Invoke(Me), EmbeddedData.ReadInt32(111348) <> 0, EmbeddedData.ReadInt32(111352) <> 0)
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub RestoreSavedState(sender As Object, e As EventArgs)
        ' table and index are declared outside the Try so the Catch can pass the last queried
        ' table and loop position to the logger.
        Dim table As DataTable = Nothing
        Dim index As Integer = 0
        Try
            ' Each fetch uses the same key that HandleFormClosing builds, and passes the control's
            ' current value alongside it. The result goes through InstanceHolder402 and then into
            ' the setter that pairs with the getter saved on close.
            ProtectedInstanceHolder013.Invoke(PanelHeader, InstanceHolder402.Run(AppStartup.FetchContent(StringTable.GetString2(17421), StringTable.GetString2(17442), NickelHolder.Run(SharedInstanceHolder040.Invoke(Me), StringTable.GetString2(424286)), InstanceHolder02.Run(SingletonHolder16.Invoke(PanelHeader)))))
            ProtectedInstanceHolder013.Invoke(PanelLeft, InstanceHolder402.Run(AppStartup.FetchContent(StringTable.GetString2(17421), StringTable.GetString2(17442), NickelHolder.Run(SharedInstanceHolder040.Invoke(Me), StringTable.GetString2(424303)), InstanceHolder02.Run(SingletonHolder16.Invoke(PanelLeft)))))
            ProtectedInstanceHolder013.Invoke(PanelBottom, InstanceHolder402.Run(AppStartup.FetchContent(StringTable.GetString2(17421), StringTable.GetString2(17442), NickelHolder.Run(SharedInstanceHolder040.Invoke(Me), StringTable.GetString2(424320)), InstanceHolder02.Run(SingletonHolder16.Invoke(PanelBottom)))))
            ' PanelBottom has a second value, stored under its own suffix, that goes through the
            ' DialogTexts/SingletonHolder29 pair instead.
            SingletonHolder29.Invoke(PanelBottom, InstanceHolder402.Run(AppStartup.FetchContent(StringTable.GetString2(17421), StringTable.GetString2(17442), NickelHolder.Run(SharedInstanceHolder040.Invoke(Me), StringTable.GetString2(424337)), InstanceHolder02.Run(DialogTexts.Invoke(PanelBottom)))))
            SlotHolder018.Invoke(VGridMain, InstanceHolder402.Run(AppStartup.FetchContent(StringTable.GetString2(17421), StringTable.GetString2(17442), NickelHolder.Run(SharedInstanceHolder040.Invoke(Me), StringTable.GetString2(424354)), InstanceHolder02.Run(DiscountCalculator.Invoke(VGridMain)))))
            SlotHolder018.Invoke(VGridDetail, InstanceHolder402.Run(AppStartup.FetchContent(StringTable.GetString2(17421), StringTable.GetString2(17442), NickelHolder.Run(SharedInstanceHolder040.Invoke(Me), StringTable.GetString2(424373)), InstanceHolder02.Run(DiscountCalculator.Invoke(VGridDetail)))))
            ' Toolbars are applied before the grid and view here, which is the reverse of the
            ' order used on close.
            AccessChecker.ApplyBars(ToolbarMain, SharedInstanceHolder040.Invoke(Me), EmbeddedData.ReadInt32(111356) <> 0, EmbeddedData.ReadInt32(111360) <> 0)
            AccessChecker.ApplyBars(ToolbarDetail, SharedInstanceHolder040.Invoke(Me), EmbeddedData.ReadInt32(111364) <> 0, EmbeddedData.ReadInt32(111368) <> 0)
            AccessChecker.ApplyVGrid(VGridMain, SharedInstanceHolder040.Invoke(Me), EmbeddedData.ReadInt32(111372) <> 0, EmbeddedData.ReadInt32(111376) <> 0, CType(EmbeddedData.ReadInt32(111380), AccessChecker.LayoutKind))
            AccessChecker.ApplyView(GridViewList, SharedInstanceHolder040.Invoke(Me), EmbeddedData.ReadInt32(111384) <> 0, EmbeddedData.ReadInt32(111388) <> 0, CType(EmbeddedData.ReadInt32(111392), AccessChecker.LayoutKind))
            Dim found As Boolean
            ' DBNull is turned into 1 or 0 and compared with an embedded value. The popover runs
            ' only when that comparison holds, and PopupNote's visibility changes only if
            ' PopoverHost returns True.
            If If(InstanceHolder63.Invoke(SharedHolder014.Invoke(LookupNote)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(111396) Then
                found = PopoverHost.Run(InstanceHolder63.Invoke(SharedHolder014.Invoke(LookupNote)), StringTable.GetString2(383800), EmbeddedData.ReadInt32(111400) <> 0)
                If found Then ProtectedHolder125.SetVisible(PopupNote, EmbeddedData.ReadInt32(111404) <> 0)
            End If
            ' This first query is not tied to _recordId. The value read from its result must equal
            ' an embedded value before ButtonNotes is changed.
            table = AppStartup.QueryTable(StringTable.GetString2(424402), CType(EmbeddedData.ReadInt32(111408), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(111412))
            found = PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(table)) = EmbeddedData.ReadInt32(111416)
            If found Then JobHost.Invoke(ButtonNotes, EmbeddedData.ReadInt32(111420) <> 0)
            ' The query text is joined with _recordId, so this check and the next one depend on
            ' the current record.
            table = AppStartup.QueryTable(NickelHolder.Run(StringTable.GetString2(424521), InstanceHolder02.Run(_recordId)), CType(EmbeddedData.ReadInt32(111424), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(111428))
            found = PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(table)) = EmbeddedData.ReadInt32(111432)
            If found Then JobHost.Invoke(ButtonHistory, EmbeddedData.ReadInt32(111436) <> 0)
            table = AppStartup.QueryTable(NickelHolder.Run(StringTable.GetString2(424626), InstanceHolder02.Run(_recordId)), CType(EmbeddedData.ReadInt32(111440), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(111444))
            ' Uses greater-than, unlike the equality checks above, so the alert loop runs only
            ' when the value is above the threshold.
            found = PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(table)) > EmbeddedData.ReadInt32(111448)
            If found Then
                ' Start, end offset and step all come from embedded data. index is kept in the
                ' outer variable so a failing iteration can be reported.
                For index = EmbeddedData.ReadInt32(111452) To PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(table)) - EmbeddedData.ReadInt32(111456) Step EmbeddedData.ReadInt32(111464)
                    ' Adds one alert to AlertNotes per row. The two named fields of the row go
                    ' through DefaultHolder55 and ObjectIdentityProvider before being passed in.
                    AlertInvoker.Invoke(AlertNotes, Me, StringTable.GetString2(424758), DefaultHolder55.Run(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(table), index), StringTable.GetString2(20632))), "", AppResources.notes_32x322, ObjectIdentityProvider.Run(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(table), index), StringTable.GetString2(20649))), EmbeddedData.ReadInt32(111460) <> 0)
                Next
            End If
            ' Runs last, after layout and access settings are applied. The main grid gets an empty
            ' string, and the summary and detail grids each get their own text.
            ApplyToGridRows(VGridMain, "")
            ApplyToGridRows(VGridSummary, StringTable.GetString2(424789))
            ApplyToGridRows(VGridDetail, StringTable.GetString2(323752))
        Catch ex As System.Exception
            ExceptionReporter.LogHandlerException(ex, Me, sender, e, table, index)
            Throw
        End Try
    End Sub
End Class
