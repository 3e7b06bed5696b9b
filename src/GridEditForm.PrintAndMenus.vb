' Drives the form's print button, the property dialogs of its two grids, the column context menu
' and document refresh. Printing takes one of two paths. When btnPrint's current value matches a
' stored string, a database dialog opens for a scaled _recordId. Otherwise gvRows is scanned
' twice, first to count the rows that pass a test and then to gather their ids, and those ids go
' to a new RichEditRibbonForm. A bar item click first copies its settings onto btnPrint, which the
' print branch then reads.
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public NotInheritable Class GridEditForm
    Inherits XtraForm

    ''' <summary>
    ''' Two passes over gvRows let the id array be sized before it is filled: the first counts rows
    ''' whose named cell passes PopoverHost.Run, and the second copies a second cell from the rows
    ''' that pass.
    ''' </summary>
    Private Sub PrintPages(sender As Object, e As EventArgs)
        Dim selectedIndex As Integer
        Dim selectedIds As String() = Nothing
        Dim documentForm As RichEditRibbonForm = Nothing
        Dim selectedCount As Integer
        Dim rowIndex As Integer
        Dim idRowIndex As Integer

        ' The branch is chosen from btnPrint's current state, which OnBarItemClick sets just
        ' before calling here.
        If EqualityChecker.Run(ObjectReader.Invoke(btnPrint), StringTable.GetString(428653), EmbeddedData.ReadInt32(114004) <> 0) Then
            PageScraper.ShowDatabaseDialog(_recordId * EmbeddedData.ReadInt32(114008), DefaultHolder55.Run(ObjectReader.Invoke(btnPrint)), InstanceHolder212.Invoke(Me), PhotoHolder073.Run(SharedHolder051.Map(PopoverHost.Run(InstanceHolder63.Invoke(SharedHolder014.Invoke(cmbSource)), StringTable.GetString(384121), EmbeddedData.ReadInt32(114012) <> 0), EmbeddedData.ReadInt32(114016) <> 0, EmbeddedData.ReadInt32(114020) <> 0)))
        Else
            selectedCount = EmbeddedData.ReadInt32(114024)
            For rowIndex = EmbeddedData.ReadInt32(114028) To RowCounter.Invoke(gvRows) - EmbeddedData.ReadInt32(114032) Step EmbeddedData.ReadInt32(114048)
                If PopoverHost.Run(NettleHolder.Invoke(gvRows, rowIndex, StringTable.GetString(112392)), EmbeddedData.ReadInt32(114036) <> 0, EmbeddedData.ReadInt32(114040) <> 0) Then
                    selectedCount = selectedCount + EmbeddedData.ReadInt32(114044)
                End If
            Next

            ' When the count equals the stored value, only a message is shown and no document form
            ' is created.
            If selectedCount = EmbeddedData.ReadInt32(114052) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString(428678), CType(EmbeddedData.ReadInt32(114056), MsgBoxStyle), SessionSettings.Value)
            Else
                ' The array length comes from selectedCount, so the second loop must pick the same
                ' rows as the first, or selectedIndex could run past the end.
                selectedIds = StringArrayFactory.CreateArray(selectedCount + EmbeddedData.ReadInt32(114060))
                selectedIndex = EmbeddedData.ReadInt32(114064)
                For idRowIndex = EmbeddedData.ReadInt32(114068) To RowCounter.Invoke(gvRows) - EmbeddedData.ReadInt32(114072) Step EmbeddedData.ReadInt32(114088)
                    If PopoverHost.Run(NettleHolder.Invoke(gvRows, idRowIndex, StringTable.GetString(112392)), EmbeddedData.ReadInt32(114076) <> 0, EmbeddedData.ReadInt32(114080) <> 0) Then
                        selectedIds(selectedIndex) = DefaultHolder55.Run(NettleHolder.Invoke(gvRows, idRowIndex, StringTable.GetString(20649)))
                        selectedIndex = selectedIndex + EmbeddedData.ReadInt32(114084)
                    End If
                Next

                ' The collected ids and _recordId go to the new document form, which GaugeHost
                ' then receives together with a value taken from this form.
                documentForm = New RichEditRibbonForm(EmbeddedData.ReadInt32(114092), CType(EmbeddedData.ReadInt32(114096), RichEditRibbonForm.DocumentMode), _recordId, "", EmbeddedData.ReadInt32(114100), EmbeddedData.ReadInt32(114104) <> 0, "", EmbeddedData.ReadInt32(114108) <> 0, selectedIds)
                GaugeHost.Invoke(documentForm, FormWrapper.Invoke(Me))
            End If
        End If
    End Sub

    ''' <summary>
    ''' Copies settings from the chosen bar item onto btnPrint, including its image options, and
    ''' sets the button image to a Size built from two stored values.
    ''' </summary>
    Private Sub ApplyButtonImage(item As BarItem)
        Dim imageSize As Size
        SharedHolder53.Invoke(btnPrint, ProtectedHolder56.Invoke(item))
        SharedHolder096.Invoke(SlotHolder150.Invoke(btnPrint), Kiln.Invoke(InstanceHolder33.Invoke(item)))
        Dim imageOptions As SimpleButtonImageOptions = SlotHolder150.Invoke(btnPrint)
        TypeHolder02.Run(imageSize, EmbeddedData.ReadInt32(114112), EmbeddedData.ReadInt32(114116))
        SharedHolder114.Invoke(imageOptions, imageSize)
        InstanceHolder862.Invoke(btnPrint, SlotHolder003.Invoke(item))
    End Sub

    ''' <summary>
    ''' Order matters: ApplyButtonImage must run first, because PrintPages decides its branch from
    ''' btnPrint.
    ''' </summary>
    Private Sub OnBarItemClick(sender As Object, e As ItemClickEventArgs)
        ApplyButtonImage(PhotoHolder120.Invoke(e))
        PrintPages(sender, e)
    End Sub

    ''' <summary>
    ''' After the import dialog returns, the document tab is reloaded so that it reflects the
    ''' import.
    ''' </summary>
    Private Sub RefreshDocument(sender As Object, e As EventArgs)
        Dim status As PageScraper.CellStatus
        status = CType(EmbeddedData.ReadInt32(114120), PageScraper.CellStatus)
        PageScraper.ShowImportDialog(status, InstanceHolder02.Run(_recordId), InstanceHolder212.Invoke(Me), EmbeddedData.ReadInt32(114124) <> 0)
        LoadTabContent(tabDocument)
    End Sub

    Private Sub ShowColumnProperties(sender As Object, e As EventArgs)
        Dim dialog As EditDialog
        Dim view As GridView
        view = GridViewCastHelper.Cast(FilterChains.Invoke(gcPrimary))
        ' The same EditDialog serves both grids. Here it gets a value taken from the view and
        ' empty text; ShowTableProperties passes Nothing and a value taken from the form.
        dialog = New EditDialog(view, PhotoHolder102.Invoke(view), "")
        Falcon.Invoke(dialog)
        ' The dialog is disposed as soon as Falcon returns; each call builds a fresh one.
        dialog.Dispose()
    End Sub

    ''' <summary>
    ''' Table-level counterpart of ShowColumnProperties for gcPrimary.
    ''' </summary>
    Private Sub ShowTableProperties(sender As Object, e As EventArgs)
        Dim dialog As EditDialog
        Dim view As GridView
        view = GridViewCastHelper.Cast(FilterChains.Invoke(gcPrimary))
        dialog = New EditDialog(view, Nothing, SharedInstanceHolder040.Invoke(Me))
        Falcon.Invoke(dialog)
        dialog.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as ShowColumnProperties, applied to the view of gcSecondary.
    ''' </summary>
    Private Sub ShowSecondaryColumnProperties(sender As Object, e As EventArgs)
        Dim dialog As EditDialog
        Dim view As GridView
        view = GridViewCastHelper.Cast(FilterChains.Invoke(gcSecondary))
        dialog = New EditDialog(view, PhotoHolder102.Invoke(view), "")
        Falcon.Invoke(dialog)
        dialog.Dispose()
    End Sub

    ''' <summary>
    ''' Same steps as ShowTableProperties, applied to the view of gcSecondary.
    ''' </summary>
    Private Sub ShowSecondaryTableProperties(sender As Object, e As EventArgs)
        Dim dialog As EditDialog
        Dim view As GridView
        view = GridViewCastHelper.Cast(FilterChains.Invoke(gcSecondary))
        dialog = New EditDialog(view, Nothing, SharedInstanceHolder040.Invoke(Me))
        Falcon.Invoke(dialog)
        dialog.Dispose()
    End Sub

    ''' <summary>
    ''' The menu opens only when the hit test at the event's point passes. The view is first updated
    ''' from the hit info, and ColumnContextMenu then opens at that same point. Any exception is
    ''' caught and dropped, so in that case no menu appears.
    ''' </summary>
    Private Sub OnPopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs)
        Dim hitInfo As GridHitInfo
        Dim view As GridView
        Try
            view = GridViewCastHelper.Cast(sender)
            hitInfo = SharedHolder31.Invoke(view, SlotHolder052.Invoke(e))
            If HitInfoTest.Invoke(hitInfo) Then
                SlotHolder031.Invoke(view, SharedInstanceHolder094.Invoke(hitInfo))
                InstanceHolder372.Invoke(ColumnContextMenu, BorderPens.Invoke(view), SlotHolder052.Invoke(e))
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Only forwards to OpenFocusedPersonnel; sender and e are not used.
    ''' </summary>
    Private Sub OnRecordsDoubleClick(sender As Object, e As EventArgs)
        OpenFocusedPersonnel()
    End Sub

End Class
