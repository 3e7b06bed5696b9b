Partial NotInheritable Class SpreadsheetRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents RibbonGroupMain As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ActionButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents SaveFileDialog As DevExpress.XtraEditors.XtraSaveFileDialog
    Friend WithEvents EditItemPrimary As DevExpress.XtraBars.BarEditItem
    Friend WithEvents ComboBoxRepository2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents ComboBoxSecondary As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RibbonPageMain As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonGroupSecondary As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents EditItemChanged As DevExpress.XtraBars.BarEditItem
    Friend WithEvents SearchLookUpRepository As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents EditItemSelected As DevExpress.XtraBars.BarEditItem
    Friend WithEvents SearchLookUpSecondary As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents DetailGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents EditItemTertiary As DevExpress.XtraBars.BarEditItem
    Friend WithEvents SearchLookUpTertiary As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents SummaryGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RibbonGroupTertiary As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents EditItemCommitted As DevExpress.XtraBars.BarEditItem
    Friend WithEvents ComboBoxTertiary As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
End Class
