Partial Public NotInheritable Class DataGridForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnPopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs)
        Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView

        view = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        hitInfo = view.CalcHitInfo(e.Point)
        If hitInfo.InRow Then
            view.FocusedRowHandle = hitInfo.RowHandle
            If view.GetFocusedRowCellValue(ResourceStrings2.GetString2(263374)) = EmbeddedData.ReadInt32(102360) Then
                EditMenuItem.Enabled = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(102368), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(102372), ExportContext.IconKind))
                If _filterValue = ResourceStrings2.GetString2(21693) Then
                    GridContextMenu.Show(view.GridControl, e.Point)
                End If
            Else
                EditMenuItem.Enabled = EmbeddedData.ReadInt32(102384) <> 0
            End If
        End If
    End Sub

    Private Sub OnResizePanelHeight(sender As Object, e As EventArgs)
        ListPanel.Height = Height - HeaderPanel.Height - EmbeddedData.ReadInt32(102388)
        DetailPanel.Height = ListPanel.Height
    End Sub

    Private Sub OnDockPanelResized(sender As Object, e As DevExpress.XtraBars.Docking.DockPanelEventArgs)
        ListPanel.Height = Height - EmbeddedData.ReadInt32(102392)
        DetailPanel.Height = ListPanel.Height
    End Sub

    Private Sub OnDockPanelHeightChanged(sender As Object, e As DevExpress.XtraBars.Docking.DockPanelEventArgs)
        ListPanel.Height = Height - HeaderPanel.Height - EmbeddedData.ReadInt32(102396)
        DetailPanel.Height = ListPanel.Height
    End Sub

    Private Sub OnExportClick(sender As Object, e As EventArgs)
        AccessChecker.Check(NameTextBox, "")
    End Sub

    Private Sub OnOpenDetailsView(sender As Object, e As EventArgs)
        PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(102400), PageScraper.CellStatus), CStr(MainGridView.GetFocusedRowCellValue(ResourceStrings2.GetString2(18382))), ParentForm, EmbeddedData.ReadInt32(102404) <> 0)
    End Sub

    Private Sub OnShowMessageBox(sender As Object, e As EventArgs)
        PageScraper.ShowTrayNotification(EmbeddedData.ReadInt32(102408) <> 0, EmbeddedData.ReadInt32(102412) <> 0, ResourceStrings2.GetString2(15073), Nothing, ResourceStrings2.GetString2(196573), ResourceStrings2.GetString2(411121), EmbeddedData.ReadInt32(102416) <> 0)
    End Sub

    Private Sub OpenFocusedPersonnel()
        Dim isChecked As Boolean
        Try
            If CBool(MainGridView.GetFocusedRowCellValue(ResourceStrings2.GetString2(400555))) Then
                isChecked = EmbeddedData.ReadInt32(102420) <> 0
            End If
            PageScraper.ShowPersonnelEditDialog(CInt(MainGridView.GetFocusedRowCellValue(ResourceStrings2.GetString2(20649)).ToString()), isChecked)
            ProcessStartupMode()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub OnRefreshClicked(sender As Object, e As EventArgs)
        ProcessStartupMode()
    End Sub

    Private Sub OnFocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        Dim table As DataTable
        Dim query, selectedCode As String
        Try
            selectedCode = LookupGridView.GetFocusedRowCellValue(ResourceStrings2.GetString2(18382)).ToString()
            If selectedCode = "" Then Exit Sub
            query = ResourceStrings2.GetString2(411124) & selectedCode.Replace(ResourceStrings2.GetString2(35428), ResourceStrings2.GetString2(35428) & ResourceStrings2.GetString2(35428)) & ResourceStrings2.GetString2(35428)
            table = AppStartup.QueryTable(query, CType(EmbeddedData.ReadInt32(102432), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(102436))
            DetailLookUp.DataSource = table
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OnValidateRow(sender As Object, e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)
        Dim thirdValue, secondValue As String
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView
        Dim firstValue As String
        Dim affectedRows As Integer
        Dim recordId As Integer

        view = TryCast(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        firstValue = ResourceStrings2.GetString2(35431)
        secondValue = ResourceStrings2.GetString2(35431)
        thirdValue = ResourceStrings2.GetString2(35431)
        Try
            If view.GetFocusedRowCellValue(ResourceStrings2.GetString2(263342)) IsNot DBNull.Value Then
                firstValue = ResourceStrings2.GetString2(35428) & view.GetFocusedRowCellValue(ResourceStrings2.GetString2(263342)).ToString().Replace(ResourceStrings2.GetString2(35428), ResourceStrings2.GetString2(35428) & ResourceStrings2.GetString2(35428)) & ResourceStrings2.GetString2(35428)
            End If
            If view.GetFocusedRowCellValue(ResourceStrings2.GetString2(30106)) IsNot DBNull.Value Then secondValue = ResourceStrings2.GetString2(35428) & view.GetFocusedRowCellValue(ResourceStrings2.GetString2(30106)).ToString().Replace(ResourceStrings2.GetString2(35428), ResourceStrings2.GetString2(35428) & ResourceStrings2.GetString2(35428)) & ResourceStrings2.GetString2(35428)
            If view.GetFocusedRowCellValue(ResourceStrings2.GetString2(405295)) IsNot DBNull.Value Then thirdValue = ResourceStrings2.GetString2(35428) & view.GetFocusedRowCellValue(ResourceStrings2.GetString2(405295)).ToString().Replace(ResourceStrings2.GetString2(35428), ResourceStrings2.GetString2(35428) & ResourceStrings2.GetString2(35428)) & ResourceStrings2.GetString2(35428)
        Catch ex As Exception
            e.Valid = False
            e.ErrorText = ex.Message
        End Try

        If Not e.Valid Then

        Else
            recordId = CInt(view.GetFocusedRowCellValue(ResourceStrings2.GetString2(20649)))
            affectedRows = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(411422) & firstValue & ResourceStrings2.GetString2(411493) & secondValue & ResourceStrings2.GetString2(411510) & thirdValue & ResourceStrings2.GetString2(185115) & CStr(recordId), CType(EmbeddedData.ReadInt32(102492), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(102496), "", Nothing, "", DefaultOptions.Value)
            If affectedRows < EmbeddedData.ReadInt32(102500) Then
                MsgBox(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(102504), MsgBoxStyle), SessionSettings.Value)
            End If
        End If
    End Sub

    Private Sub OpenImportDialog(sender As Object, e As EventArgs)
        PageScraper.ShowImportDialog(CType(EmbeddedData.ReadInt32(102556), PageScraper.CellStatus), "", ParentForm, EmbeddedData.ReadInt32(102560) <> 0)
    End Sub

    Private Sub OpenPersonnelEditor(sender As Object, e As EventArgs)
        Dim editForm As PersonnelEditForm
        editForm = New PersonnelEditForm(EmbeddedData.ReadInt32(102564), EmbeddedData.ReadInt32(102568) <> 0)
        editForm.ShowDialog()
        If editForm.DialogResult = CType(EmbeddedData.ReadInt32(102572), DialogResult) Then
            ProcessStartupMode()
        End If
        editForm.Dispose()
    End Sub
End Class
