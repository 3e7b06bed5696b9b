Partial Public NotInheritable Class DataGridForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents MainGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ActionButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuItemEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DockingManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents MainDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SecondaryGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents SecondaryGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SecondaryButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MenuItemRefresh As System.Windows.Forms.ToolStripMenuItem

End Class
