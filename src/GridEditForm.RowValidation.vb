' Grid event handlers for this form that gate the context menu, decide which cells may open an
' editor, and turn validator results into row errors. The popup handler enables menu items per
' grid and shows the menu only over a row. The editor-showing handlers cancel editing based on
' other cells in the focused row. Each ValidateRow handler passes the row to a GridRowValidator
' method and treats any non-empty returned string as the error. The amounts handler also rebuilds
' the GridControl1 summary when the row passes.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub HandlePopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs)
        Dim view As GridView = DirectCast(sender, GridView)
        ' All three extra items start disabled so that only the GridView5 branch turns them back
        ' on.
        ExtraMenuItem1.Enabled = False
        ExtraMenuItem2.Enabled = False
        ExtraMenuItem3.Enabled = False

        Dim info As GridHitInfo = view.CalcHitInfo(e.Point)
        If info.InRow Then
            ' Focusing the clicked row first makes the focused-row reads below, and later menu
            ' actions, use the row under the pointer.
            view.FocusedRowHandle = info.RowHandle
            ' The Tag keeps the name of the grid that opened the menu.
            GridContextMenu.Tag = view.Name
            Dim viewName As String = view.Name
            If viewName = GridView1.Name Then
                ActionMenuItem.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Edit, ExportContext.IconKind.List)
                ' A matching value in this cell disables the edit action even when ExportContext
                ' allows it.
                If view.GetFocusedRowCellValue(ResourceStrings2.GetString2(20649)) = EmbeddedData.ReadInt32(112848) Then
                    ActionMenuItem.Enabled = False
                End If
            ElseIf viewName = GridView2.Name Then
                ActionMenuItem.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Edit, ExportContext.IconKind.List)
            ElseIf viewName = GridView3.Name Then
                ActionMenuItem.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Edit, ExportContext.IconKind.List)
            ElseIf viewName = GridView4.Name Then
                ActionMenuItem.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Edit, ExportContext.IconKind.List)
            ElseIf viewName = GridView5.Name Then
                ActionMenuItem.Enabled = False
                ExtraMenuItem1.Enabled = True
                ExtraMenuItem2.Enabled = True
                ExtraMenuItem3.Enabled = True
            End If
            ' The secondary item always follows the primary item's state, including for GridView5,
            ' where both end up disabled.
            SecondaryActionMenuItem.Enabled = ActionMenuItem.Enabled
            ' The menu opens only when the pointer is inside a row; a click elsewhere shows
            ' nothing.
            GridContextMenu.Show(view.GridControl, e.Point)
        End If
    End Sub
    ''' <summary>
    ''' Fields left as DBNull count as zero. The event is cancelled for the first column only when
    ''' the second field is above zero, or holds a value while the fields cannot be read as numbers.
    ''' </summary>
    Private Sub HandleShowingEditor(sender As Object, e As CancelEventArgs)
        Dim t As Decimal
        Dim f As Decimal
        DecimalResetter.Reset(t)
        DecimalResetter.Reset(f)
        Try
            If GridView1.FocusedColumn.FieldName = ResourceStrings2.GetString2(48433) Then
                If GridView1.GetFocusedRowCellValue(ResourceStrings2.GetString2(341758)) IsNot DBNull.Value Then
                    t = CDec(GridView1.GetFocusedRowCellValue(ResourceStrings2.GetString2(341758)).ToString())
                End If
                If GridView1.GetFocusedRowCellValue(ResourceStrings2.GetString2(341815)) IsNot DBNull.Value Then
                    f = CDec(GridView1.GetFocusedRowCellValue(ResourceStrings2.GetString2(341815)).ToString())
                End If
                If f > 0 Then
                    e.Cancel = True
                Else
                    e.Cancel = False
                End If
            ElseIf GridView1.FocusedColumn.FieldName = ResourceStrings2.GetString2(341815) Then
                If GridView1.GetFocusedRowCellValue(ResourceStrings2.GetString2(341815)) IsNot DBNull.Value Then
                    f = CDec(GridView1.GetFocusedRowCellValue(ResourceStrings2.GetString2(341815)).ToString())
                End If
                If f > 0 Then
                    ' Opening an editor on the second field with a value above zero clears the
                    ' first field in the same row.
                    GridView1.SetFocusedRowCellValue(ResourceStrings2.GetString2(48433), "")
                End If
            End If
        Catch ex As Exception
            ' AndAlso binds tighter than OrElse, so editing is cancelled when no column is
            ' focused, or when the first column is focused and the second field is not Nothing.
            If GridView1.FocusedColumn Is Nothing OrElse GridView1.FocusedColumn.FieldName = ResourceStrings2.GetString2(48433) AndAlso GridView1.GetFocusedRowCellValue(ResourceStrings2.GetString2(341815)) IsNot Nothing Then
                e.Cancel = True
            End If
        End Try
    End Sub
    Private Sub HandleValidateRowName(sender As Object, e As ValidateRowEventArgs)
        Dim j As String = GridRowValidator.ValidateRowAgainstTable(sender, e, _dataTable, _recordId)
        ' An empty string means the row passed; any other text becomes the row's error and blocks
        ' the row from being accepted.
        If j <> "" Then
            e.ErrorText = j
            e.Valid = False
        End If
    End Sub
    Private Sub HandleValidateRowAndSave(sender As Object, e As ValidateRowEventArgs)
        Dim j As String = GridRowValidator.ValidateRowAmounts(sender, e, _recordId)
        If j <> "" Then
            e.ErrorText = j
            e.Valid = False
        Else
            ' The summary is rebuilt only after the amounts pass, so a rejected row never reaches
            ' it.
            PageScraper.BuildGridSummary(GridControl1, _recordId)
        End If
    End Sub
    Private Sub HandleValidateRowCondition(sender As Object, e As ValidateRowEventArgs)
        ' The last argument is one of two resource strings, chosen by whether the radio group's
        ' selected index equals the embedded integer.
        Dim j As String = GridRowValidator.ValidateRowReference(sender, e, _recordId, CStr(IIf(OptionsRadioGroup.SelectedIndex = EmbeddedData.ReadInt32(113008), ResourceStrings2.GetString2(48118), ResourceStrings2.GetString2(428254))))
        If j <> "" Then
            e.ErrorText = j
            e.Valid = False
        End If
    End Sub
    Private Sub HandleValidateRowCheck(sender As Object, e As ValidateRowEventArgs)
        Dim j As String = GridRowValidator.ValidateRowFields(sender, e, _recordId)
        If j <> "" Then
            e.ErrorText = j
            e.Valid = False
        End If
    End Sub
    Private Sub RestrictEditableColumns(sender As Object, e As CancelEventArgs)
        ' Or evaluates both comparisons. Rows whose value matches neither embedded integer are not
        ' restricted at all.
        If GridView5.GetFocusedRowCellValue(ResourceStrings2.GetString2(367678)) = EmbeddedData.ReadInt32(113044) Or GridView5.GetFocusedRowCellValue(ResourceStrings2.GetString2(367678)) = EmbeddedData.ReadInt32(113052) Then
            Dim fieldName As String = GridView5.FocusedColumn.FieldName
            ' In matching rows only these five fields can be edited; any other column cancels the
            ' editor.
            If Not (fieldName = ResourceStrings2.GetString2(367989) OrElse fieldName = ResourceStrings2.GetString2(367953) OrElse fieldName = ResourceStrings2.GetString2(368038) OrElse fieldName = ResourceStrings2.GetString2(367785) OrElse fieldName = ResourceStrings2.GetString2(20632)) Then
                e.Cancel = True
            End If
        End If
    End Sub

End Class
