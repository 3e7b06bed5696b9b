Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents NameTextEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DescriptionTextEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents MainGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents IdColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AmountColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TypeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NoteColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CreatedColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ModifiedColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TotalColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents QuantityColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PriceColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CodeColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ReferenceColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents OwnerColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImageColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImageEdit As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents ExportMenuItem2 As ToolStripMenuItem
    Friend WithEvents MenuSeparator2 As ToolStripSeparator
    Friend WithEvents SearchTextEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents NotesMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
End Class
