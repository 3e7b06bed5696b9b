Partial Class AccountMovementForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents PrimaryMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SecondaryMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FilterGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SearchButton As DevExpress.XtraEditors.SimpleButton
    Friend Shadows WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FromDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ToDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DockingManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DetailDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DetailContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents OrdersGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents OrdersGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents KeyColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CustomerLookupRepository As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents LookupGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents AmountColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusComboRepository As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents StatusColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ProductColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ProductLookupRepository As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
End Class
