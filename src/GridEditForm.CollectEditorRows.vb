' Walks a vertical grid's row tree depth-first and sorts checked editor rows into three lists by
' caption. Editor rows whose value is True and whose caption matches one of three fixed captions
' go to _detailRows, _editorRowsB or _editorRowsC.
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraEditors
Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Results build up in the class's list fields, and nothing here clears them. The return value
    ''' is always Nothing.
    ''' </summary>
    Private Function CollectEditorRows(ByVal e As VGridRows) As Object
#Region "İş Emirleri 1"
        For Each item As BaseRow In e
            If TypeOf item Is EditorRow Then
                Dim rp As RowProperties = TryCast(item.Properties, RowProperties)
                If rp IsNot Nothing Then
                    ' A value that is Nothing, False or not a Boolean skips the row.
                    If TypeOf rp.Value Is Boolean AndAlso CBool(rp.Value) Then
                        Dim caption As String = rp.Caption
                        If caption = "İş Emirleri 1" Then
                            _detailRows.Add(CType(item, EditorRow))
                        ElseIf caption = "İş Emirleri 2" Then
                            _editorRowsB.Add(CType(item, EditorRow))
                        ElseIf caption = "İş Emirleri 3" Then
                            _editorRowsC.Add(CType(item, EditorRow))
                        End If
                    End If
                End If
            End If
            ' Runs for every row type, so checked editor rows nested under other rows are still
            ' found.
            If item.HasChildren Then
                CollectEditorRows(item.ChildRows)
            End If
        Next
#End Region
        Return Nothing
    End Function
End Class
