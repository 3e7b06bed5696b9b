' Restores the form's dock layout from stored settings and then brings the panel menu in line with
' it. RestoreDockLayout runs under a busy cursor. It loads a saved layout file into
' mainDockManager when one exists for SelectedLabel, runs two access checks, and sets two values
' on mainDockPanel from stored content. It then makes two passes over dockPanelsMenu. Between
' them, fourteen gated blocks each set one panel and its menu item. A failure is reported with the
' loop state and rethrown, and the Finally block resets the cursor whether the method succeeds or
' fails.
Partial Public NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub RestoreDockLayout(sender As Object, e As EventArgs)
        ' The loop counters and items are declared outside the Try so the Catch block can report
        ' how far each loop got. Before a loop starts they keep their defaults of 0 and Nothing.
        Dim itemIndex As Integer
        Dim menuItem As ToolStripMenuItem
        Dim checkIndex As Integer
        Dim checkItem As ToolStripMenuItem
        Try
            ProtectedInstanceHolder049.Invoke(Me, BindingContexts.Invoke(CursorSource.Provider.BusyCursor))
            Dim itemText As String
            ' The same path expression is built twice, once for the existence check and once for
            ' the call that takes mainDockManager. A change to the path must be made in both
            ' places. When no file exists, the dock manager keeps its current layout and the
            ' method carries on.
            If AccessFlags.FileExists(SharedHolder432.Execute(InstanceHolder0432.Execute(), StringTable.GetString2(434925), SelectedLabel, StringTable.GetString2(434938))) Then
                AuthPolicies.Invoke(mainDockManager, SharedHolder432.Execute(InstanceHolder0432.Execute(), StringTable.GetString2(434925), SelectedLabel, StringTable.GetString2(434938)))
            End If
            ' Both checks take SelectedLabel and two flags, and each flag is turned into a Boolean
            ' by comparing a stored integer with zero. This first call's return value is not kept.
            AccessChecker.CheckAccess(primaryAccessTarget, SelectedLabel, EmbeddedData.ReadInt32(121284) <> 0, EmbeddedData.ReadInt32(121288) <> 0)
            Dim secondGranted As Boolean = AccessChecker.CheckAccess(secondaryAccessTarget, SelectedLabel, EmbeddedData.ReadInt32(121292) <> 0, EmbeddedData.ReadInt32(121296) <> 0)
            ' FetchContent is given three key strings plus a default built from a stored integer.
            ' Its result is passed through InstanceHolder402 and cast with CType to
            ' DockVisibility. If the fetched content does not convert, the cast throws and control
            ' goes to the Catch block, so nothing after this line runs.
            SharedHolder057.Invoke(mainDockPanel, CType(InstanceHolder402.Execute(AppStartup.FetchContent(StringTable.GetString2(17421), StringTable.GetString2(17442), StringTable.GetString2(434778), InstanceHolder02.Execute(EmbeddedData.ReadInt32(121300)))), DevExpress.XtraBars.Docking.DockVisibility))
            ' The default for this lookup is built from a value SingletonHolder16 reads off
            ' mainDockPanel itself, not from a stored constant.
            ProtectedInstanceHolder013.Invoke(mainDockPanel, InstanceHolder402.Execute(AppStartup.FetchContent(StringTable.GetString2(17421), StringTable.GetString2(17442), StringTable.GetString2(434829), InstanceHolder02.Execute(SingletonHolder16.Invoke(mainDockPanel)))))
            ' VB evaluates the start, end and step of a For loop once, when the loop begins. The
            ' item count is therefore read a single time, and the loop does not see items added or
            ' removed while it runs.
            For itemIndex = EmbeddedData.ReadInt32(121304) To QuiverHolder.Invoke(ToolStripItemsProvider.Invoke(dockPanelsMenu)) - EmbeddedData.ReadInt32(121308) Step EmbeddedData.ReadInt32(121328)
                menuItem = ToolStripMenuItemCaster.[TryCast](SharedHolder1392.Invoke(ToolStripItemsProvider.Invoke(dockPanelsMenu), itemIndex))
                ' The Boolean from QuartzHolder is turned into 1 or 0 and compared with a stored
                ' integer. Only items that pass this test get the three setters below, so entries
                ' that fail the test are skipped instead of being passed on.
                If If(QuartzHolder.Execute(menuItem), 1, 0) = EmbeddedData.ReadInt32(121312) Then
                    TypeHolder134.Invoke(menuItem, EmbeddedData.ReadInt32(121316) <> 0)
                    SlotHolder013.Invoke(menuItem, EmbeddedData.ReadInt32(121320) <> 0)
                    ' PhotoHolder025 is the same setter the second pass uses with a panel's state.
                    ' Any value set here can be replaced by that later pass.
                    PhotoHolder025.Invoke(menuItem, EmbeddedData.ReadInt32(121324) <> 0)
                End If
            Next
            ' Each of the fourteen blocks follows the same pattern. IsAllowed is called with a
            ' ButtonKind and an IconKind cast from stored integers, and its result becomes 1 or 0
            ' and is compared with a third integer. On a match, TypeHolder115 sets a flag on the
            ' panel, and TypeHolder134 and PhotoHolder025 set flags on the panel's menu item. When
            ' the test fails, the panel and item are left as they were.
            If If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(121332), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(121336), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(121340) Then
                TypeHolder115.Invoke(panel01, EmbeddedData.ReadInt32(121344) <> 0)
                TypeHolder134.Invoke(panelMenuItem01, EmbeddedData.ReadInt32(121348) <> 0)
                PhotoHolder025.Invoke(panelMenuItem01, EmbeddedData.ReadInt32(121352) <> 0)
            End If
            If If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(121356), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(121360), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(121364) Then
                TypeHolder115.Invoke(panel02, EmbeddedData.ReadInt32(121368) <> 0)
                TypeHolder134.Invoke(panelMenuItem02, EmbeddedData.ReadInt32(121372) <> 0)
                PhotoHolder025.Invoke(panelMenuItem02, EmbeddedData.ReadInt32(121376) <> 0)
            End If
            If If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(121380), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(121384), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(121388) Then
                TypeHolder115.Invoke(panel03, EmbeddedData.ReadInt32(121392) <> 0)
                TypeHolder134.Invoke(panelMenuItem03, EmbeddedData.ReadInt32(121396) <> 0)
                PhotoHolder025.Invoke(panelMenuItem03, EmbeddedData.ReadInt32(121400) <> 0)
            End If
            If If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(121404), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(121408), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(121412) Then
                TypeHolder115.Invoke(panel04, EmbeddedData.ReadInt32(121416) <> 0)
                TypeHolder134.Invoke(panelMenuItem04, EmbeddedData.ReadInt32(121420) <> 0)
                PhotoHolder025.Invoke(panelMenuItem04, EmbeddedData.ReadInt32(121424) <> 0)
            End If
            If If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(121428), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(121432), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(121436) Then
                TypeHolder115.Invoke(panel05, EmbeddedData.ReadInt32(121440) <> 0)
                TypeHolder134.Invoke(panelMenuItem05, EmbeddedData.ReadInt32(121444) <> 0)
                PhotoHolder025.Invoke(panelMenuItem05, EmbeddedData.ReadInt32(121448) <> 0)
            End If
            If If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(121452), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(121456), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(121460) Then
                TypeHolder115.Invoke(panel06, EmbeddedData.ReadInt32(121464) <> 0)
                TypeHolder134.Invoke(panelMenuItem06, EmbeddedData.ReadInt32(121468) <> 0)
                PhotoHolder025.Invoke(panelMenuItem06, EmbeddedData.ReadInt32(121472) <> 0)
            End If
            If If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(121476), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(121480), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(121484) Then
                TypeHolder115.Invoke(panel07, EmbeddedData.ReadInt32(121488) <> 0)
                TypeHolder134.Invoke(panelMenuItem07, EmbeddedData.ReadInt32(121492) <> 0)
                PhotoHolder025.Invoke(panelMenuItem07, EmbeddedData.ReadInt32(121496) <> 0)
            End If
            ' Blocks are independent, so a change to one panel's gate or flags does not affect the
            ' others. To add a panel, add a block here and a matching branch in the second pass.
            If If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(121500), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(121504), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(121508) Then
                TypeHolder115.Invoke(panel08, EmbeddedData.ReadInt32(121512) <> 0)
                TypeHolder134.Invoke(panelMenuItem08, EmbeddedData.ReadInt32(121516) <> 0)
                PhotoHolder025.Invoke(panelMenuItem08, EmbeddedData.ReadInt32(121520) <> 0)
            End If
            If If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(121524), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(121528), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(121532) Then
                TypeHolder115.Invoke(panel09, EmbeddedData.ReadInt32(121536) <> 0)
                TypeHolder134.Invoke(panelMenuItem09, EmbeddedData.ReadInt32(121540) <> 0)
                PhotoHolder025.Invoke(panelMenuItem09, EmbeddedData.ReadInt32(121544) <> 0)
            End If
            If If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(121548), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(121552), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(121556) Then
                TypeHolder115.Invoke(panel10, EmbeddedData.ReadInt32(121560) <> 0)
                TypeHolder134.Invoke(panelMenuItem10, EmbeddedData.ReadInt32(121564) <> 0)
                PhotoHolder025.Invoke(panelMenuItem10, EmbeddedData.ReadInt32(121568) <> 0)
            End If
            If If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(121572), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(121576), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(121580) Then
                TypeHolder115.Invoke(panel11, EmbeddedData.ReadInt32(121584) <> 0)
                TypeHolder134.Invoke(panelMenuItem11, EmbeddedData.ReadInt32(121588) <> 0)
                PhotoHolder025.Invoke(panelMenuItem11, EmbeddedData.ReadInt32(121592) <> 0)
            End If
            If If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(121596), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(121600), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(121604) Then
                TypeHolder115.Invoke(panel12, EmbeddedData.ReadInt32(121608) <> 0)
                TypeHolder134.Invoke(panelMenuItem12, EmbeddedData.ReadInt32(121612) <> 0)
                PhotoHolder025.Invoke(panelMenuItem12, EmbeddedData.ReadInt32(121616) <> 0)
            End If
            If If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(121620), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(121624), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(121628) Then
                TypeHolder115.Invoke(panel13, EmbeddedData.ReadInt32(121632) <> 0)
                TypeHolder134.Invoke(panelMenuItem13, EmbeddedData.ReadInt32(121636) <> 0)
                PhotoHolder025.Invoke(panelMenuItem13, EmbeddedData.ReadInt32(121640) <> 0)
            End If
            If If(DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(121644), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(121648), DocumentFormatEnum.IconKind)), 1, 0) = EmbeddedData.ReadInt32(121652) Then
                TypeHolder115.Invoke(panel14, EmbeddedData.ReadInt32(121656) <> 0)
                TypeHolder134.Invoke(panelMenuItem14, EmbeddedData.ReadInt32(121660) <> 0)
                PhotoHolder025.Invoke(panelMenuItem14, EmbeddedData.ReadInt32(121664) <> 0)
            End If
            ' This pass has to run after the fourteen blocks. It sets each matched item from its
            ' panel's state through PhotoHolder025, so that state wins over what the blocks set on
            ' the same items. Swapping the order would let the blocks overwrite it.
            For checkIndex = EmbeddedData.ReadInt32(121668) To QuiverHolder.Invoke(ToolStripItemsProvider.Invoke(dockPanelsMenu)) - EmbeddedData.ReadInt32(121672) Step EmbeddedData.ReadInt32(121792)
                checkItem = ToolStripMenuItemCaster.[TryCast](SharedHolder1392.Invoke(ToolStripItemsProvider.Invoke(dockPanelsMenu), checkIndex))
                If If(QuartzHolder.Execute(checkItem), 1, 0) = EmbeddedData.ReadInt32(121676) Then
                    ' Items are matched to panels by their text from InstanceHolder014, not by
                    ' reference. An entry in dockPanelsMenu that is itself one of the
                    ' panelMenuItem fields therefore matches its own branch.
                    itemText = InstanceHolder014.Invoke(checkItem)
                    ' SharedHolder048 compares the item text with each panel menu item's text,
                    ' using a flag from a stored integer, and its result is tested against another
                    ' stored integer. The first branch that matches wins, and an item matching
                    ' none is left unchanged.
                    If SharedHolder048.Execute(itemText, InstanceHolder014.Invoke(panelMenuItem01), EmbeddedData.ReadInt32(121680) <> 0) = EmbeddedData.ReadInt32(121684) Then
                        ' TypeHolder49 reads a Boolean from the panel, and that value is copied
                        ' onto the menu item through the same setter used in the first pass.
                        PhotoHolder025.Invoke(checkItem, TypeHolder49.Invoke(panel01))
                    ElseIf SharedHolder048.Execute(itemText, InstanceHolder014.Invoke(panelMenuItem02), EmbeddedData.ReadInt32(121688) <> 0) = EmbeddedData.ReadInt32(121692) Then
                        PhotoHolder025.Invoke(checkItem, TypeHolder49.Invoke(panel02))
                    ElseIf SharedHolder048.Execute(itemText, InstanceHolder014.Invoke(panelMenuItem04), EmbeddedData.ReadInt32(121696) <> 0) = EmbeddedData.ReadInt32(121700) Then
                        PhotoHolder025.Invoke(checkItem, TypeHolder49.Invoke(panel04))
                    ElseIf SharedHolder048.Execute(itemText, InstanceHolder014.Invoke(panelMenuItem03), EmbeddedData.ReadInt32(121704) <> 0) = EmbeddedData.ReadInt32(121708) Then
                        PhotoHolder025.Invoke(checkItem, TypeHolder49.Invoke(panel03))
                    ElseIf SharedHolder048.Execute(itemText, InstanceHolder014.Invoke(panelMenuItem05), EmbeddedData.ReadInt32(121712) <> 0) = EmbeddedData.ReadInt32(121716) Then
                        PhotoHolder025.Invoke(checkItem, TypeHolder49.Invoke(panel05))
                    ElseIf SharedHolder048.Execute(itemText, InstanceHolder014.Invoke(panelMenuItem06), EmbeddedData.ReadInt32(121720) <> 0) = EmbeddedData.ReadInt32(121724) Then
                        PhotoHolder025.Invoke(checkItem, TypeHolder49.Invoke(panel06))
                    ElseIf SharedHolder048.Execute(itemText, InstanceHolder014.Invoke(panelMenuItem07), EmbeddedData.ReadInt32(121728) <> 0) = EmbeddedData.ReadInt32(121732) Then
                        PhotoHolder025.Invoke(checkItem, TypeHolder49.Invoke(panel07))
                    ElseIf SharedHolder048.Execute(itemText, InstanceHolder014.Invoke(panelMenuItem08), EmbeddedData.ReadInt32(121736) <> 0) = EmbeddedData.ReadInt32(121740) Then
                        PhotoHolder025.Invoke(checkItem, TypeHolder49.Invoke(panel08))
                    ElseIf SharedHolder048.Execute(itemText, InstanceHolder014.Invoke(panelMenuItem09), EmbeddedData.ReadInt32(121744) <> 0) = EmbeddedData.ReadInt32(121748) Then
                        PhotoHolder025.Invoke(checkItem, TypeHolder49.Invoke(panel09))
                    ElseIf SharedHolder048.Execute(itemText, InstanceHolder014.Invoke(panelMenuItem10), EmbeddedData.ReadInt32(121752) <> 0) = EmbeddedData.ReadInt32(121756) Then
                        PhotoHolder025.Invoke(checkItem, TypeHolder49.Invoke(panel10))
                    ElseIf SharedHolder048.Execute(itemText, InstanceHolder014.Invoke(panelMenuItem12), EmbeddedData.ReadInt32(121760) <> 0) = EmbeddedData.ReadInt32(121764) Then
                        PhotoHolder025.Invoke(checkItem, TypeHolder49.Invoke(panel12))
                    ElseIf SharedHolder048.Execute(itemText, InstanceHolder014.Invoke(panelMenuItem13), EmbeddedData.ReadInt32(121768) <> 0) = EmbeddedData.ReadInt32(121772) Then
                        PhotoHolder025.Invoke(checkItem, TypeHolder49.Invoke(panel13))
                    ElseIf SharedHolder048.Execute(itemText, InstanceHolder014.Invoke(panelMenuItem11), EmbeddedData.ReadInt32(121776) <> 0) = EmbeddedData.ReadInt32(121780) Then
                        PhotoHolder025.Invoke(checkItem, TypeHolder49.Invoke(panel11))
                    ElseIf SharedHolder048.Execute(itemText, InstanceHolder014.Invoke(panelMenuItem14), EmbeddedData.ReadInt32(121784) <> 0) = EmbeddedData.ReadInt32(121788) Then
                        PhotoHolder025.Invoke(checkItem, TypeHolder49.Invoke(panel14))
                    End If
                End If
            Next
        Catch ex As Exception
            ' The report receives the form, the event arguments and both loops' counters and
            ' items. These hold the last values reached, which shows the index and item where a
            ' loop failed.
            ExceptionReporter.ReportGridError(ex, Me, sender, e, itemIndex, menuItem, checkIndex, checkItem)
            ' A bare Throw rethrows the caught exception with its original stack trace, so callers
            ' see the failure after it has been reported.
            Throw
        Finally
            ' The busy cursor set at the start is put back whether the rebuild succeeds or throws.
            ProtectedInstanceHolder049.Invoke(Me, Cursors.Default)
        End Try
    End Sub
End Class
