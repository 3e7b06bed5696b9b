' Handles the form's row-menu actions by reading values from grid views and passing them, together
' with _recordId and numbers read from EmbeddedData, to helper windows, dialogs and commands. The
' delete path reads a selected object from hostGridControl and compares it with the Tag of four
' grid views in turn. The first view that matches is the only one acted on, and nothing happens if
' none matches. For that view the path checks a permission and asks for confirmation. It then runs
' a command built from a string-table entry plus the focused row's ID, and updates the grid or
' summary only when the command returns the expected result. The account and delete handlers catch
' exceptions and show their message instead of letting them propagate.
Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OpenDocumentEditor(sender As Object, e As EventArgs)
        ' The first argument is the focused row's value from mainGridView, under the column named
        ' by string-table entry 20649. The mode and flag arguments come from EmbeddedData, so
        ' changing behaviour means changing those stored numbers.
        Dim editorForm As New RichEditRibbonForm(
            InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetValue(mainGridView, StringTable.GetString(20649))),
            CType(EmbeddedData.ReadInt32(112540), RichEditRibbonForm.DocumentMode),
            _recordId, "", EmbeddedData.ReadInt32(112544), EmbeddedData.ReadInt32(112548) <> 0, "", EmbeddedData.ReadInt32(112552) <> 0,
            DefaultOptions.Value)
        ' Show is given the editor directly, and no MDI parent is set here, unlike in
        ' OpenAccountMovements.
        SharedHolder107.Show(editorForm)
    End Sub

    Private Sub OnRefreshClicked(sender As Object, e As EventArgs)
        ' The boolean flag is true only when the stored number is non-zero, for example 0 gives
        ' False and 1 gives True.
        PageScraper.RefreshView(
            exportGridControl,
            EmbeddedData.ReadInt32(112556) <> 0)
    End Sub

    Private Sub OpenExportDialog(sender As Object, e As EventArgs)
        ' _recordId is passed as text, and the form itself is passed through GetOwner so the
        ' dialog can be tied to this window.
        PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(112560), PageScraper.CellStatus), InstanceHolder02.ToText(_recordId), InstanceHolder212.GetOwner(Me), EmbeddedData.ReadInt32(112564) <> 0)
    End Sub

    Private Sub OpenAccountMovements(sender As Object, e As EventArgs)
        Try
            ' Reads the focused account row's text column from accountGridView, which is a
            ' different grid from the one that supplies the ID below.
            Dim accountName As String = PhotoHolder080.ToText(ProtectedInstanceHolder026.GetValue(accountGridView, StringTable.GetString(60493)))
            ' When the comparison result equals the stored number, the handler deliberately does
            ' nothing. Any other result opens the movements window.
            If SharedHolder048.CompareText(accountName, StringTable.GetString(123029), EmbeddedData.ReadInt32(112568) <> 0) = EmbeddedData.ReadInt32(112572) Then

            Else
                ' The ID comes from the same column entry, 20649, used for the other grids, but it
                ' is read from accountGridView.
                Dim hesapID As Integer = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetValue(accountGridView, StringTable.GetString(20649)))
                Dim yeniHesapHareket As New MainForm4(hesapID)
                ' The new window gets this form's MDI parent, so it opens as a sibling inside the
                ' same container rather than as a child of this form.
                ZoomLevels.SetMdiParent(yeniHesapHareket, TypeHolder53.GetMdiParent(Me))
                SharedHolder107.Show(yeniHesapHareket)
            End If
        Catch ex As Exception
            ' Exceptions from reading the grid or opening the window are reported as a critical
            ' message and not rethrown.
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub

    Private Sub DeleteFocusedRow(sender As Object, e As EventArgs)
        ' The selected object is compared by PopoverHost.AreEqual with each view's Tag. The order
        ' first, second, third, fourth decides which branch runs if two tags match.
        Dim hesapSeciliID As Object = ObjectReader.Read(hostGridControl)
        If PopoverHost.AreEqual(hesapSeciliID, ProtectedInstanceHolder038.GetTag(firstGridView), EmbeddedData.ReadInt32(112576) <> 0) Then
            ' IsAllowed's boolean is mapped to 1 or 0 and compared with a stored number. If the
            ' call returns True and the stored number is 1, message 427607 is shown and nothing is
            ' deleted. Each of the four branches repeats this check with its own stored numbers.
            If If(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(112580), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(112584), ExportContext.IconKind)), 1, 0) = EmbeddedData.ReadInt32(112588) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString(427607), CType(EmbeddedData.ReadInt32(112592), MsgBoxStyle), SessionSettings.Value)
            Else
                Try
                    ' The ID is read before the confirmation prompt, so a missing or invalid
                    ' column value throws here and lands in the Catch below without asking the
                    ' user.
                    Dim fatSponsorID As Integer = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetValue(firstGridView, StringTable.GetString(20649)))
                    ' The dialog result is cast to Integer and compared with a stored number. A
                    ' match leaves the handler with no command run, which makes it the cancel
                    ' answer.
                    If CInt(MessageBoxHelper.ShowMessage(StringTable.GetString(427662), CType(EmbeddedData.ReadInt32(112596), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(112600) Then
                        Exit Sub
                    Else
                        ' The command text is the string-table entry followed by the ID text. The
                        ' first list uses entry 427723, and the other lists use their own entries.
                        Dim Sonuc As Integer = AppStartup.ExecuteCommand(NickelHolder.Concat(StringTable.GetString(427723), InstanceHolder02.ToText(fatSponsorID)), CType(EmbeddedData.ReadInt32(112604), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(112608), "", Nothing, "", DefaultOptions.Value)

                        ' Only a result equal to the stored number counts as success. Anything
                        ' else, including other row counts, falls to message 341672.
                        If Sonuc = EmbeddedData.ReadInt32(112612) Then
                            ' On success the first list is not edited row by row. Instead the
                            ' summary grid is rebuilt for _recordId, so its shown data follows
                            ' whatever BuildGridSummary loads.
                            PageScraper.BuildGridSummary(summaryGridControl, _recordId)
                        Else
                            MessageBoxHelper.ShowMessage(StringTable.GetString(341672), CType(EmbeddedData.ReadInt32(112616), MsgBoxStyle), SessionSettings.Value)
                        End If
                    End If

                Catch ex As Exception
                    MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
                End Try

            End If

        ElseIf PopoverHost.AreEqual(hesapSeciliID, ProtectedInstanceHolder038.GetTag(secondGridView), EmbeddedData.ReadInt32(112620) <> 0) Then
            If If(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(112624), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(112628), ExportContext.IconKind)), 1, 0) = EmbeddedData.ReadInt32(112632) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString(427607), CType(EmbeddedData.ReadInt32(112636), MsgBoxStyle), SessionSettings.Value)
            Else
                Try
                    Dim fatSponsorID As Integer = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetValue(secondGridView, StringTable.GetString(20649)))
                    ' The second list has its own confirmation text, 427792, and its own cancel
                    ' number, but otherwise follows the first list's flow.
                    If CInt(MessageBoxHelper.ShowMessage(StringTable.GetString(427792), CType(EmbeddedData.ReadInt32(112640), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(112644) Then
                        Exit Sub
                    Else
                        Dim Sonuc As Integer = AppStartup.ExecuteCommand(NickelHolder.Concat(StringTable.GetString(427863), InstanceHolder02.ToText(fatSponsorID)), CType(EmbeddedData.ReadInt32(112648), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(112652), "", Nothing, "", DefaultOptions.Value)

                        If Sonuc = EmbeddedData.ReadInt32(112656) Then
                            ' On success the focused row is removed from secondGridView itself.
                            ' The handle is read at this moment, so it is the row focused after
                            ' the prompt closes.
                            InstanceHolder183.DeleteRow(secondGridView, GridDataLoader.GetFocusedRowHandle(secondGridView))
                        Else
                            MessageBoxHelper.ShowMessage(StringTable.GetString(341672), CType(EmbeddedData.ReadInt32(112660), MsgBoxStyle), SessionSettings.Value)

                        End If
                    End If

                Catch ex As Exception
                    MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
                End Try


            End If

        ElseIf PopoverHost.AreEqual(hesapSeciliID, ProtectedInstanceHolder038.GetTag(thirdGridView), EmbeddedData.ReadInt32(112664) <> 0) Then
            If If(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(112668), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(112672), ExportContext.IconKind)), 1, 0) = EmbeddedData.ReadInt32(112676) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString(427607), CType(EmbeddedData.ReadInt32(112680), MsgBoxStyle), SessionSettings.Value)
            Else
                Try
                    Dim fatSponsorID As Integer = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetValue(thirdGridView, StringTable.GetString(20649)))
                    ' The confirmation text for the third list is 427930, and its command entry is
                    ' 428019.
                    If CInt(MessageBoxHelper.ShowMessage(StringTable.GetString(427930), CType(EmbeddedData.ReadInt32(112684), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(112688) Then
                        Exit Sub
                    Else
                        Dim Sonuc As Integer = AppStartup.ExecuteCommand(NickelHolder.Concat(StringTable.GetString(428019), InstanceHolder02.ToText(fatSponsorID)), CType(EmbeddedData.ReadInt32(112692), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(112696), "", Nothing, "", DefaultOptions.Value)

                        If Sonuc = EmbeddedData.ReadInt32(112700) Then
                            ' Like the second list, the local view is updated by removing its
                            ' focused row rather than by reloading.
                            InstanceHolder183.DeleteRow(thirdGridView, GridDataLoader.GetFocusedRowHandle(thirdGridView))
                        Else
                            MessageBoxHelper.ShowMessage(StringTable.GetString(341672), CType(EmbeddedData.ReadInt32(112704), MsgBoxStyle), SessionSettings.Value)

                        End If
                    End If
                Catch ex As Exception
                    MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
                End Try

            End If

        ElseIf PopoverHost.AreEqual(hesapSeciliID, ProtectedInstanceHolder038.GetTag(fourthGridView), EmbeddedData.ReadInt32(112708) <> 0) Then
            If If(ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(112712), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(112716), ExportContext.IconKind)), 1, 0) = EmbeddedData.ReadInt32(112720) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString(427607), CType(EmbeddedData.ReadInt32(112724), MsgBoxStyle), SessionSettings.Value)
            Else
                Try
                    ' The fourth list reads the ID from fourthGridView with the same column entry,
                    ' 20649.
                    Dim fatSponsorID As Integer = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetValue(fourthGridView, StringTable.GetString(20649)))
                    If CInt(MessageBoxHelper.ShowMessage(StringTable.GetString(428096), CType(EmbeddedData.ReadInt32(112728), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(112732) Then
                        Exit Sub
                    Else
                        Dim Sonuc As Integer = AppStartup.ExecuteCommand(NickelHolder.Concat(StringTable.GetString(428183), InstanceHolder02.ToText(fatSponsorID)), CType(EmbeddedData.ReadInt32(112736), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(112740), "", Nothing, "", DefaultOptions.Value)

                        If Sonuc = EmbeddedData.ReadInt32(112744) Then
                            InstanceHolder183.DeleteRow(fourthGridView, GridDataLoader.GetFocusedRowHandle(fourthGridView))
                            ' Only a delete from this fourth list is followed by SyncWithMobileService
                            ' on this form for _recordId.
                            SiteNoteSync.SyncWithMobileService(Me, _recordId, EmbeddedData.ReadInt32(112748) <> 0)
                        Else
                            ' A failed command leaves the row in place, and no sync is run.
                            MessageBoxHelper.ShowMessage(StringTable.GetString(341672), CType(EmbeddedData.ReadInt32(112752), MsgBoxStyle), SessionSettings.Value)

                        End If

                    End If

                Catch ex As Exception
                    MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
                End Try

            End If
        End If
    End Sub


End Class
