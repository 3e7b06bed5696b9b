Partial Public NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents IdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AmountColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CategoryColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents OwnerColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CreatedColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ModifiedColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NotesColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TotalColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AutoHideContainer As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents TopDockControl As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager As DevExpress.XtraBars.BarManager
    Friend WithEvents LeftDockControl As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RightDockControl As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BottomDockControl As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RadialMenu As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents ContextMenu2 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents FileMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents EditMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents ViewMenu As DevExpress.XtraBars.BarSubItem
    Friend WithEvents SaveButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RefreshButton As DevExpress.XtraBars.BarButtonItem
End Class
