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
End Class
