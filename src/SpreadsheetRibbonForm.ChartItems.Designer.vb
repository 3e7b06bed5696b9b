Partial NotInheritable Class SpreadsheetRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents CommandButton01 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton022 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton032 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton04 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton05 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton062 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton07 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton082 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandSubMenu01 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents CommandButton092 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton102 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton11 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton12 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton13 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton14 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton15 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents ChartLayoutGallery As DevExpress.XtraSpreadsheet.UI.GalleryChartLayoutItem
    Friend WithEvents ChartStyleGallery As DevExpress.XtraSpreadsheet.UI.GalleryChartStyleItem
    Friend WithEvents CommandButton16 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandSubMenu02 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents ButtonGalleryDropDown01 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDown01 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents ButtonGalleryDropDown02 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDown023 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents CommandSubMenu03 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents ButtonGalleryDropDown03 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDown032 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents ButtonGalleryDropDown04 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDown042 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
End Class
