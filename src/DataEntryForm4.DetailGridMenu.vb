' Drives the main grid's row context menu and the actions behind it. A click inside a row
' recomputes the visibility of two popup buttons and opens the menu at the click point. The two
' actions each read an integer row id from the same grid column, then open either a modal import
' dialog or a non-modal MDI child editor for that id. Load and Shown both refresh the grid.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.ViewInfo
Partial Public NotInheritable Class DataEntryForm4
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub ShowEntryDialog(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim rowId As Integer
        ' The same cell lookup appears in ShowSummaryForm, so both menu actions work on the same
        ' row id.
        rowId = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(Me.MainGridView, ResourceStrings2.GetString2(16747)))
        Dim importForm As New ImageImportForm(EmbeddedData.ReadInt32(94444), rowId)
        Dim result As System.Windows.Forms.DialogResult = DialogService.ShowDialog(importForm, Me)
    End Sub

    Private Sub OnGridPopupMenuShowing(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs)
        Try
            Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
            Dim view As GridView = GridViewCastHelper.Cast(sender)
            hitInfo = SharedHolder31.CalcHitInfo(view, SlotHolder052.GetPoint(e))
            ' The custom menu appears only when the hit lands inside a row.
            If HitInfoChecker.IsInRow(hitInfo) Then
                ' Visibility is recomputed from the permission check each time the menu opens, so
                ' it reflects the current state.
                TypeHolder134.SetVisibility(Me.PopupButton1, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(94448), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(94452), ExportContext.IconKind)))
                TypeHolder134.SetVisibility(Me.PopupButton2, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(94456), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(94460), ExportContext.IconKind)))
                InstanceHolder372.ShowMenu(Me.RowPopupMenu, BorderPens.GetControl(view), SlotHolder052.GetPoint(e))
            End If
        Catch ex As Exception
            ' Errors are recorded and shared state reset, so no exception leaves the event
            ' handler.
            InstanceHolder252.SetError(ex)
            SharedInstanceHolder121.Reset()
        End Try
    End Sub

    Private Sub ShowSummaryForm(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim rowId As Integer
            rowId = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(Me.MainGridView, ResourceStrings2.GetString2(16747)))
            Dim editForm As New GridEditForm(rowId)
            ' The editor becomes a child of this form's MDI parent and is shown non-modally, so
            ' the method returns at once.
            ZoomLevels.SetMdiParent(editForm, TypeHolder53.GetMdiParent(Me))
            SharedHolder107.Show(editForm)
        Catch ex As Exception
            InstanceHolder252.SetError(ex)
            SharedInstanceHolder121.Reset()
        End Try
    End Sub

    Private Sub HandleLoad(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Load and Shown both call this, so the grid refreshes twice on first display.
        RefreshGrid()
    End Sub

    Private Sub HandleShown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        RefreshGrid()
    End Sub

End Class
