Partial Public NotInheritable Class ComponentHostForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend FilterGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SummaryGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
    Friend StartDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend EndDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ToolbarManager As DevExpress.XtraBars.BarManager
    Friend WithEvents TopDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BottomDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents LeftDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RightDock As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ReportsMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents PrintItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ExportItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ViewMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents RefreshItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CloseItem As DevExpress.XtraBars.BarButtonItem

End Class
