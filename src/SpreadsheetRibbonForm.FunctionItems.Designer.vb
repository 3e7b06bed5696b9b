Partial Public NotInheritable Class SpreadsheetRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents SpreadsheetCheckItemOne As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents SpreadsheetCheckItemTwo As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents PaperKindSetupItem As DevExpress.XtraSpreadsheet.UI.PageSetupPaperKindItem
    Friend WithEvents SpreadsheetSubItemOne As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetButtonItemOne As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButtonItemTwo As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButtonItemThree As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButtonItemFour As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCheckItemThree As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents SpreadsheetCheckItemFour As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents SpreadsheetCheckItemFive As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents SpreadsheetCheckItemSix As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents SpreadsheetSubItemTwo As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetButtonItemFive As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButtonItemSix As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetSubItemThree As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetButtonItemSeven As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetButtonItemEight As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetSubItemFour As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents FinancialFunctionsItem As DevExpress.XtraSpreadsheet.UI.FunctionsFinancialItem
    Friend WithEvents LogicalFunctionsItem As DevExpress.XtraSpreadsheet.UI.FunctionsLogicalItem
    Friend WithEvents TextFunctionsItem As DevExpress.XtraSpreadsheet.UI.FunctionsTextItem
    Friend WithEvents DateAndTimeFunctionsItem As DevExpress.XtraSpreadsheet.UI.FunctionsDateAndTimeItem
    Friend WithEvents LookupAndReferenceFunctionsItem As DevExpress.XtraSpreadsheet.UI.FunctionsLookupAndReferenceItem
    Friend WithEvents MathAndTrigonometryFunctionsItem As DevExpress.XtraSpreadsheet.UI.FunctionsMathAndTrigonometryItem
    Friend WithEvents SpreadsheetSubItemFive As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents StatisticalFunctionsItem As DevExpress.XtraSpreadsheet.UI.FunctionsStatisticalItem
    Friend WithEvents EngineeringFunctionsItem As DevExpress.XtraSpreadsheet.UI.FunctionsEngineeringItem
    Friend WithEvents InformationFunctionsItem As DevExpress.XtraSpreadsheet.UI.FunctionsInformationItem
End Class
