Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents TopBarDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BottomBarDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ContextMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents ComboBoxRepository2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents FirstEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents FirstGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondComboBoxRepository As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents SecondEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents ActionButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NotesMemoRepository As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents ThirdEditorRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents SeventhGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EighthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NinthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EleventhGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TwelfthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirteenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourteenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifteenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixteenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeventeenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EighteenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NineteenthGridColumn As DevExpress.XtraGrid.Columns.GridColumn
End Class
