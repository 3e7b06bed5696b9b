Partial NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents PropertyGrid3 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents NameRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents TitleRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents AddressRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents PhoneRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EmailRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents StatusRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents DateRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents AmountRow2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents DetailGrid2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DetailView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents IdColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CodeColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DescriptionColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents NoteEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents CreatedColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents UpdatedColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents OwnerColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TypeColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TotalColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PriceEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents QuantityEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
End Class
