Partial Public NotInheritable Class MainForm4
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents AmountColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FilterGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SaveMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResetMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CloseMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralCategory As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents StartDateRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EndDateRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RegionRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents StatusRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents OwnerRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents NotesRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents ContactCategory As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents PhoneRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents EmailRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents TotalRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents DiscountRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents TaxRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NameEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents CodeEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DescriptionEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DatePicker As DevExpress.XtraEditors.DateEdit
    Friend WithEvents SubtitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NoteEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
End Class
