Partial Public NotInheritable Class DashboardForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents NavigationElement As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EighthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NinthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EleventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TwelfthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirteenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DockingManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents ContentGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ActionButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StartDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents EndDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SidePanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents SidePanelContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SecondaryButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridContextMenu As ContextMenuStrip
End Class
