Partial Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ContextMenuItem As ToolStripMenuItem
    Friend WithEvents MainGrid5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents NameColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondaryGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents SecondaryGridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents StatusColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AmountColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NotesColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PropertyGrid2 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents TitleRow2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents OwnerRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents StatusRow2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents DateRow2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents AmountRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents NotesRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents TypeRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents CodeRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RegionRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents LimitRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents FormatRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents SourceRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents TargetRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents FlagRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
End Class
