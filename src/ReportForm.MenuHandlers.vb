' Handlers for the report grid's menu items and its right-click menu. Row-based handlers read the
' focused grid row through SelectedRow and open a dialog or child form for it. Dialog handlers
' call LoadData to refresh the grid only when the dialog closes with particular result values.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public NotInheritable Class ReportForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Returns the focused row of MainGridView. Callers index it by column name, so inside their
    ''' Try blocks any failure to read the row ends the handler with no action.
    ''' </summary>
    Private ReadOnly Property SelectedRow As DataRow
        Get
            Return MainGridView.GetFocusedDataRow()
        End Get
    End Property

    Private Sub OnTableSettingsClick(sender As Object, e As EventArgs)
        Dim settingsDialog As New EditDialog(MainGridView, Nothing, "")
        Dim result As DialogResult = settingsDialog.ShowDialog
    End Sub

    Private Sub OnEditTaskClick(sender As Object, e As EventArgs)
        Try
            Dim taskForm As New DataEntryForm2(CInt(SelectedRow(ResourceStrings2.GetString2(20649))), "", EmbeddedData.ReadInt32(95500), EmbeddedData.ReadInt32(95504), "", Date.MinValue)
            Dim result As DialogResult = taskForm.ShowDialog
            ' The grid reloads only when the dialog's result equals one of two values read from
            ' EmbeddedData.
            If taskForm.DialogResult = EmbeddedData.ReadInt32(95508) Or taskForm.DialogResult = EmbeddedData.ReadInt32(95512) Then
                LoadData()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub OnGridPopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs)
        Dim aktifview As GridView = TryCast(sender, GridView)
        Dim info As GridHitInfo = aktifview.CalcHitInfo(e.Point)
        If info.InRow Then

            Try
                ' Maps whether the column is DBNull to 1 or 0 and compares that with a stored
                ' value. If this throws, Enabled keeps its previous state.
                OpenRecordMenuItem.Enabled = If(SelectedRow(ResourceStrings2.GetString2(16747)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(95516)
            Catch ex As Exception

            End Try

            ' The clicked row is focused before the menu opens, so item handlers read that row
            ' through SelectedRow.
            aktifview.FocusedRowHandle = info.RowHandle
            GridContextMenu.Show(aktifview.GridControl, e.Point)
        End If
    End Sub

    Private Sub OnOpenRecordClick(sender As Object, e As EventArgs)
        Try
            Dim kayitid As Integer = CInt(SelectedRow(ResourceStrings2.GetString2(16747)))
            Dim editForm As New GridEditForm(kayitid)
            ' The editor shares this form's MDI parent and opens without blocking, so this handler
            ' never reloads.
            editForm.MdiParent = Me.MdiParent
            editForm.Show()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub OnNewItemClick(sender As Object, e As EventArgs)
        ' The first argument comes from EmbeddedData, not the selected row, and only one result
        ' value triggers a reload.
        Dim taskForm As New DataEntryForm2(EmbeddedData.ReadInt32(95520), "", EmbeddedData.ReadInt32(95524), EmbeddedData.ReadInt32(95528), "", Date.MinValue)
        Dim result As DialogResult = taskForm.ShowDialog
        If taskForm.DialogResult = EmbeddedData.ReadInt32(95532) Then LoadData()
    End Sub

    Private Sub OnRefreshClick(sender As Object, e As EventArgs)
        LoadData()
    End Sub
End Class
