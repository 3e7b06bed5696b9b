Imports System.Resources
Partial Class SpreadsheetRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents ChartsLayoutLabelsGroup As DevExpress.XtraSpreadsheet.UI.ChartsLayoutLabelsRibbonPageGroup
    Friend WithEvents ChartsLayoutAnalysisGroup As DevExpress.XtraSpreadsheet.UI.ChartsLayoutAnalysisRibbonPageGroup
    Friend WithEvents ChartsFormatPage As DevExpress.XtraSpreadsheet.UI.ChartsFormatRibbonPage
    Friend WithEvents ChartsFormatArrangeGroup As DevExpress.XtraSpreadsheet.UI.ChartsFormatArrangeRibbonPageGroup
    Friend WithEvents TableToolsCategory As DevExpress.XtraSpreadsheet.UI.TableToolsRibbonPageCategory
    Friend WithEvents TableToolsDesignPage As DevExpress.XtraSpreadsheet.UI.TableToolsDesignRibbonPage
    Friend WithEvents TablePropertiesGroup As DevExpress.XtraSpreadsheet.UI.TablePropertiesRibbonPageGroup
    Friend WithEvents TableToolsGroup As DevExpress.XtraSpreadsheet.UI.TableToolsRibbonPageGroup
    Friend WithEvents TableStyleOptionsGroup As DevExpress.XtraSpreadsheet.UI.TableStyleOptionsRibbonPageGroup
    Friend WithEvents TableStylesGroup As DevExpress.XtraSpreadsheet.UI.TableStylesRibbonPageGroup
    Friend WithEvents DrawingToolsCategory As DevExpress.XtraSpreadsheet.UI.DrawingToolsRibbonPageCategory
    Friend WithEvents DrawingFormatPage As DevExpress.XtraSpreadsheet.UI.DrawingFormatRibbonPage
    Friend WithEvents DrawingFormatArrangeGroup As DevExpress.XtraSpreadsheet.UI.DrawingFormatArrangeRibbonPageGroup
    Friend WithEvents PictureToolsCategory As DevExpress.XtraSpreadsheet.UI.PictureToolsRibbonPageCategory
    Friend WithEvents PictureFormatPage As DevExpress.XtraSpreadsheet.UI.PictureFormatRibbonPage
    Friend WithEvents PictureFormatArrangeGroup As DevExpress.XtraSpreadsheet.UI.PictureFormatArrangeRibbonPageGroup
    Friend WithEvents PivotTableToolsCategory As DevExpress.XtraSpreadsheet.UI.PivotTableToolsRibbonPageCategory
    Friend WithEvents PivotTableAnalyzePage As DevExpress.XtraSpreadsheet.UI.PivotTableAnalyzeRibbonPage
    Friend WithEvents PivotTableAnalyzePivotTableGroup As DevExpress.XtraSpreadsheet.UI.PivotTableAnalyzePivotTableRibbonPageGroup
    Friend WithEvents PivotTableAnalyzeActiveFieldGroup As DevExpress.XtraSpreadsheet.UI.PivotTableAnalyzeActiveFieldRibbonPageGroup
    Friend WithEvents PivotTableAnalyzeGroupingGroup As DevExpress.XtraSpreadsheet.UI.PivotTableAnalyzeGroupRibbonPageGroup
    Friend WithEvents PivotTableAnalyzeDataGroup As DevExpress.XtraSpreadsheet.UI.PivotTableAnalyzeDataRibbonPageGroup
    Friend WithEvents PivotTableAnalyzeActionsGroup As DevExpress.XtraSpreadsheet.UI.PivotTableAnalyzeActionsRibbonPageGroup
    Friend WithEvents PivotTableAnalyzeCalculationsGroup As DevExpress.XtraSpreadsheet.UI.PivotTableAnalyzeCalculationsRibbonPageGroup
    Friend WithEvents PivotTableAnalyzeShowGroup As DevExpress.XtraSpreadsheet.UI.PivotTableAnalyzeShowRibbonPageGroup
    Friend WithEvents PivotTableDesignPage As DevExpress.XtraSpreadsheet.UI.PivotTableDesignRibbonPage
    Friend WithEvents PivotTableDesignLayoutGroup As DevExpress.XtraSpreadsheet.UI.PivotTableDesignLayoutRibbonPageGroup
    Friend WithEvents PivotTableDesignStyleOptionsGroup As DevExpress.XtraSpreadsheet.UI.PivotTableDesignPivotTableStyleOptionsRibbonPageGroup
End Class
