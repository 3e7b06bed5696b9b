Partial Public NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents SearchLookUpEditor As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents MainGridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn03 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn042 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn05 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn06 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn07 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn08 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn092 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MainGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents DetailGridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1211 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn133 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn153 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn162 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn172 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn183 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DetailGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents SummaryGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn232 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SummaryGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents ActiveGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn282 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn292 As DevExpress.XtraGrid.Columns.GridColumn
End Class
