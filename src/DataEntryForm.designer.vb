Partial Class DataEntryForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents FirstLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SecondLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ThirdLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FourthLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FifthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SixthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SeventhLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EighthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NinthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TenthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EleventhLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LeftDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents PrimaryDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents LeftContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SecondaryDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents RightContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents FirstButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OptionsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ConfirmButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataGridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataColumn As DevExpress.XtraGrid.Columns.GridColumn
End Class
