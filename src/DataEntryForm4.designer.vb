Partial Public Class DataEntryForm4
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ActionButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FilterComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DockingManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents ToolsDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ToolsContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DetailsDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DetailsContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PrimaryColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondaryColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EighthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NinthColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EleventhColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PictureEditor As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents CaptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CategoryComboBox As DevExpress.XtraEditors.ComboBoxEdit
End Class
