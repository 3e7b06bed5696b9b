Partial Public NotInheritable Class DataGridForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OptionsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PrintSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ClearMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ClearSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThumbnailEdit As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents SizeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TypeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PathColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents OwnerColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CountColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChangedColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PreviewColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColorColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SourceColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ItemsGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SelectColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NotesColumn As DevExpress.XtraGrid.Columns.GridColumn
End Class
