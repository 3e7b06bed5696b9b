Partial Public NotInheritable Class DataEntryForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents OpenFileDialog As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents BackupGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents BackupGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BackupContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RestoreBackupMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MultiCompanyShortcutButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents YdsCompleteUpdateDateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PersonnelCheckDateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SiteCheckDateLabel As DevExpress.XtraEditors.LabelControl
End Class
