Imports DevExpress.XtraEditors

Partial Class ImportForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents DockingController As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents SidePanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents PanelContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SearchButton As DevExpress.XtraEditors.SimpleButton
    Public WithEvents RefreshTimer2 As Timer
    Friend WithEvents ExportButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PrintButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ClearButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents HelpButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FilterGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ResetButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StatusLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FromDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ToDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents RowView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TotalLabel As LabelControl
    Friend WithEvents FolderPicker As ButtonEdit

    ' The same controls under InitializeComponent's names (New joins the names above to them).
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Public WithEvents Timer5 As Timer
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton16 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl3 As LabelControl
    Friend WithEvents ButtonEdit1 As ButtonEdit
End Class
