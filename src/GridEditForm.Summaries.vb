' Computes custom total-footer values for the form's GridView and writes a value into the editor
' rows of a vertical grid. The summary handlers follow the grid's Start, Calculate, Finalize
' cycle. Their running decimals live in form-level fields that persist between those calls, so the
' accumulating handler zeroes them at Start before any rows are visited. Closing the form triggers
' a sync of its record through SiteNoteSync.
Imports DevExpress.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows

Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Running totals shared by the summary handlers: A and F form one pair, B and C another, and D
    ''' holds a single carried value. They are fields because the grid calls a handler separately
    ''' for each phase.
    ''' </summary>
    Private _decimalRateA As Decimal
    Private _decimalRateB As Decimal
    Private _decimalRateC As Decimal
    Private _decimalRateD As Decimal
    Private _decimalRateF As Decimal

    ''' <summary>
    ''' Walks only two levels: top-level editor rows and the direct children of top-level category
    ''' rows. Each child of a category is cast to EditorRow, so a child of any other type would make
    ''' CType throw InvalidCastException.
    ''' </summary>
    Private Sub ApplyToGridRows(kontrolEdilecekLVG As VGridControl, Optional yazilacakDeger As String = "")
        For Each kategori As BaseRow In kontrolEdilecekLVG.Rows
            If TypeOf kategori Is CategoryRow Then
                For Each kn As BaseRow In kategori.ChildRows
                    SetRowEditorValue(CType(kn, EditorRow), yazilacakDeger)
                Next
            End If
            If TypeOf kategori Is EditorRow Then
                SetRowEditorValue(CType(kategori, EditorRow), yazilacakDeger)
            End If
        Next
    End Sub

    Private Sub CalculateCustomSummary(sender As Object, e As CustomSummaryEventArgs)
        Dim view As GridView = TryCast(sender, GridView)
        ' Only total (footer) summaries are handled; group summaries pass through untouched.
        If e.IsTotalSummary AndAlso TryCast(e.Item, GridSummaryItem).FieldName = "" Then
            Dim summaryItem As GridSummaryItem = TryCast(e.Item, GridSummaryItem)
            If summaryItem.FieldName = "" Then
                Select Case e.SummaryProcess
                    Case CustomSummaryProcess.Start
                    Case CustomSummaryProcess.Calculate
                        ' Each row overwrites rather than adds, so Finalize reports the value from
                        ' the last row visited; rows holding 5, 7, 9 in that order yield 9.
                        _decimalRateD = CDec(view.GetRowCellValue(e.RowHandle, ""))
                    Case CustomSummaryProcess.Finalize
                        e.TotalValue = _decimalRateD
                End Select
            End If
        End If
    End Sub

    Private Sub AccumulateCustomSummary(sender As Object, e As CustomSummaryEventArgs)
        Dim view As GridView
        Dim summaryItem As GridSummaryItem
        Dim summaryTag As String
        Dim ikinciItem As GridSummaryItem
        Dim ikinciTag As String
        Try
            view = TryCast(sender, GridView)
            ' Both blocks below are checked independently for every event, so an item's field name
            ' and tag decide which pair of accumulators it feeds.
            If e.IsTotalSummary AndAlso TryCast(e.Item, GridSummaryItem).FieldName = "" Then
                summaryItem = TryCast(e.Item, GridSummaryItem)
                summaryTag = CStr(TryCast(e.Item, GridSummaryItem).Tag)
                Select Case e.SummaryProcess
                    Case CustomSummaryProcess.Start
                        ' Zeroing at Start keeps totals from a previous recalculation from
                        ' carrying over.
                        If summaryTag = "" Then
                            _decimalRateF = 0
                            _decimalRateA = 0
                        ElseIf summaryTag = "" Then
                        End If
                    Case CustomSummaryProcess.Calculate
                        If summaryTag = "" Then
                            ' Null cells are skipped; otherwise the boolean cell chooses the
                            ' bucket. Rows (True, 10), (False, 4), (True, 6) leave _decimalRateA
                            ' at 16 and _decimalRateF at 4.
                            If view.GetRowCellValue(e.RowHandle, "") IsNot DBNull.Value Then
                                If CBool(view.GetRowCellValue(e.RowHandle, "")) Then
                                    _decimalRateA = CDec(_decimalRateA + view.GetRowCellValue(e.RowHandle, ""))
                                Else
                                    _decimalRateF = CDec(_decimalRateF + view.GetRowCellValue(e.RowHandle, ""))
                                End If
                            End If
                        ElseIf summaryTag = "" Then
                        End If
                    Case CustomSummaryProcess.Finalize
                        ' Finalize reports one member of the pair, chosen by the item's tag.
                        If summaryTag = "" Then
                            e.TotalValue = _decimalRateF
                        ElseIf summaryTag = "" Then
                            e.TotalValue = _decimalRateA
                        End If
                End Select
            End If

            If e.IsTotalSummary AndAlso TryCast(e.Item, GridSummaryItem).FieldName = "" Then
                ikinciItem = TryCast(e.Item, GridSummaryItem)
                ikinciTag = CStr(TryCast(e.Item, GridSummaryItem).Tag)
                Select Case e.SummaryProcess
                    Case CustomSummaryProcess.Start
                        If ikinciTag = "" Then
                            _decimalRateB = 0
                            _decimalRateC = 0
                        End If
                    Case CustomSummaryProcess.Calculate
                        If ikinciTag = "" Then
                            ' Same routing as the first block, but True rows add to _decimalRateC
                            ' and the rest to _decimalRateB.
                            If view.GetRowCellValue(e.RowHandle, "") IsNot DBNull.Value Then
                                If CBool(view.GetRowCellValue(e.RowHandle, "")) Then
                                    _decimalRateC = CDec(_decimalRateC + view.GetRowCellValue(e.RowHandle, ""))
                                Else
                                    _decimalRateB = CDec(_decimalRateB + view.GetRowCellValue(e.RowHandle, ""))
                                End If
                            End If
                        End If
                    Case CustomSummaryProcess.Finalize
                        If ikinciTag = "" Then
                            e.TotalValue = _decimalRateB
                        ElseIf ikinciTag = "" Then
                            e.TotalValue = _decimalRateC
                        End If
                End Select
            End If
        Catch ex As Exception
            Throw
        End Try
    End Sub

    Private Sub OnFormClosing(sender As Object, e As EventArgs)
        ' Passes the form and its _recordId to SiteNoteSync.SyncWithMobileService when the form
        ' closes; the effect of the False argument is defined by that method.
        SiteNoteSync.SyncWithMobileService(Me, _recordId, False)
    End Sub

End Class
