Partial Class SpreadsheetRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents PivotTableStylesGroup As DevExpress.XtraSpreadsheet.UI.PivotTableDesignPivotTableStylesRibbonPageGroup
    Friend WithEvents FilePage As DevExpress.XtraSpreadsheet.UI.FileRibbonPage
    Friend WithEvents CommonGroup As DevExpress.XtraSpreadsheet.UI.CommonRibbonPageGroup
    Friend WithEvents InfoGroup As DevExpress.XtraSpreadsheet.UI.InfoRibbonPageGroup
    Friend WithEvents DefaultGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents HomePage As DevExpress.XtraSpreadsheet.UI.HomeRibbonPage
    Friend WithEvents ClipboardGroup As DevExpress.XtraSpreadsheet.UI.ClipboardRibbonPageGroup
    Friend WithEvents FontGroup As DevExpress.XtraSpreadsheet.UI.FontRibbonPageGroup
    Friend WithEvents AlignmentGroup As DevExpress.XtraSpreadsheet.UI.AlignmentRibbonPageGroup
    Friend WithEvents NumberGroup As DevExpress.XtraSpreadsheet.UI.NumberRibbonPageGroup
    Friend WithEvents StylesGroup As DevExpress.XtraSpreadsheet.UI.StylesRibbonPageGroup
    Friend WithEvents CellsGroup As DevExpress.XtraSpreadsheet.UI.CellsRibbonPageGroup
    Friend WithEvents EditingGroup As DevExpress.XtraSpreadsheet.UI.EditingRibbonPageGroup
    Friend WithEvents InsertPage As DevExpress.XtraSpreadsheet.UI.InsertRibbonPage
    Friend WithEvents TablesGroup As DevExpress.XtraSpreadsheet.UI.TablesRibbonPageGroup
    Friend WithEvents IllustrationsGroup As DevExpress.XtraSpreadsheet.UI.IllustrationsRibbonPageGroup
    Friend WithEvents ChartsGroup As DevExpress.XtraSpreadsheet.UI.ChartsRibbonPageGroup
    Friend WithEvents LinksGroup As DevExpress.XtraSpreadsheet.UI.LinksRibbonPageGroup
    Friend WithEvents SymbolsGroup As DevExpress.XtraSpreadsheet.UI.SymbolsRibbonPageGroup
    Friend WithEvents PageLayoutPage As DevExpress.XtraSpreadsheet.UI.PageLayoutRibbonPage
    Friend WithEvents PageSetupGroup As DevExpress.XtraSpreadsheet.UI.PageSetupRibbonPageGroup
    Friend WithEvents PageSetupShowGroup As DevExpress.XtraSpreadsheet.UI.PageSetupShowRibbonPageGroup
    Friend WithEvents PageSetupPrintGroup As DevExpress.XtraSpreadsheet.UI.PageSetupPrintRibbonPageGroup
    Friend WithEvents ArrangeGroup As DevExpress.XtraSpreadsheet.UI.ArrangeRibbonPageGroup
    Friend WithEvents FormulasPage As DevExpress.XtraSpreadsheet.UI.FormulasRibbonPage
    Friend WithEvents FunctionLibraryGroup As DevExpress.XtraSpreadsheet.UI.FunctionLibraryRibbonPageGroup
    Friend WithEvents DefinedNamesGroup As DevExpress.XtraSpreadsheet.UI.FormulaDefinedNamesRibbonPageGroup
    Friend WithEvents FormulaAuditingGroup As DevExpress.XtraSpreadsheet.UI.FormulaAuditingRibbonPageGroup
    Friend WithEvents CalculationGroup As DevExpress.XtraSpreadsheet.UI.FormulaCalculationRibbonPageGroup
End Class
