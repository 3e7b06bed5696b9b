Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents CommentMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents OptionsGroup2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DescriptionMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents EnabledCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ValueColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SaveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GeneralCategory As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents TitleRow3 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents PathRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents SizeRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents ColorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents FontRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents VisibleRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents OrderRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents GridContextMenu As ContextMenuStrip
    Friend WithEvents ExportMenuItem As ToolStripMenuItem
    Friend WithEvents DataGrid2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView2 As DevExpress.XtraGrid.Views.Grid.GridView

End Class
