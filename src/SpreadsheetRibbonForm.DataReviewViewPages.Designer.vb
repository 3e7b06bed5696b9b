Partial NotInheritable Class SpreadsheetRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents DataPage As DevExpress.XtraSpreadsheet.UI.DataRibbonPage
    Friend WithEvents SortAndFilterGroup As DevExpress.XtraSpreadsheet.UI.SortAndFilterRibbonPageGroup
    Friend WithEvents DataToolsGroup As DevExpress.XtraSpreadsheet.UI.DataToolsRibbonPageGroup
    Friend WithEvents OutlineGroup As DevExpress.XtraSpreadsheet.UI.OutlineRibbonPageGroup
    Friend WithEvents ReviewPage As DevExpress.XtraSpreadsheet.UI.ReviewRibbonPage
    Friend WithEvents CommentsGroup As DevExpress.XtraSpreadsheet.UI.CommentsRibbonPageGroup
    Friend WithEvents ChangesGroup As DevExpress.XtraSpreadsheet.UI.ChangesRibbonPageGroup
    Friend WithEvents ViewPage As DevExpress.XtraSpreadsheet.UI.ViewRibbonPage
    Friend WithEvents ShowGroup As DevExpress.XtraSpreadsheet.UI.ShowRibbonPageGroup
    Friend WithEvents ZoomGroup As DevExpress.XtraSpreadsheet.UI.ZoomRibbonPageGroup
    Friend WithEvents WindowGroup As DevExpress.XtraSpreadsheet.UI.WindowRibbonPageGroup
    Friend WithEvents BarController As DevExpress.XtraSpreadsheet.UI.SpreadsheetBarController
    Friend WithEvents CommandButtonOne As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonTwo As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonThree As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonFour As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonFive As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents BarButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditSelector As DevExpress.XtraBars.BarEditItem
    Friend WithEvents ComboBoxRepository As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents BarEditValue As DevExpress.XtraBars.BarEditItem
    Friend WithEvents TextEditRepository As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarButtonAction As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents FormulaBar As DevExpress.XtraSpreadsheet.SpreadsheetFormulaBar
    Friend WithEvents Splitter As DevExpress.XtraEditors.SplitterControl
    Friend WithEvents BarEditOptions As DevExpress.XtraBars.BarEditItem
    Friend WithEvents NameComboRepository As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
End Class
