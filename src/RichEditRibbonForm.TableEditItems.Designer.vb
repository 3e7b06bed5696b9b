Partial NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents BottomBorderToggle As DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomBorderItem
    Friend WithEvents TopBorderToggle As DevExpress.XtraRichEdit.UI.ToggleTableCellsTopBorderItem
    Friend WithEvents LeftBorderToggle As DevExpress.XtraRichEdit.UI.ToggleTableCellsLeftBorderItem
    Friend WithEvents RightBorderToggle As DevExpress.XtraRichEdit.UI.ToggleTableCellsRightBorderItem
    Friend WithEvents ResetAllBorders As DevExpress.XtraRichEdit.UI.ResetTableCellsAllBordersItem
    Friend WithEvents AllBordersToggle As DevExpress.XtraRichEdit.UI.ToggleTableCellsAllBordersItem
    Friend WithEvents OutsideBorderToggle As DevExpress.XtraRichEdit.UI.ToggleTableCellsOutsideBorderItem
    Friend WithEvents InsideBorderToggle As DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideBorderItem
    Friend WithEvents InsideHorizontalBorderToggle As DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideHorizontalBorderItem
    Friend WithEvents InsideVerticalBorderToggle As DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideVerticalBorderItem
    Friend WithEvents GridLinesToggle As DevExpress.XtraRichEdit.UI.ToggleShowTableGridLinesItem
    Friend WithEvents ChangeCellShading As DevExpress.XtraRichEdit.UI.ChangeTableCellsShadingItem
    Friend WithEvents SelectTableElements As DevExpress.XtraRichEdit.UI.SelectTableElementsItem
    Friend WithEvents SelectTableCell As DevExpress.XtraRichEdit.UI.SelectTableCellItem
    Friend WithEvents SelectTableColumn As DevExpress.XtraRichEdit.UI.SelectTableColumnItem
    Friend WithEvents SelectTableRow As DevExpress.XtraRichEdit.UI.SelectTableRowItem
    Friend WithEvents SelectTable As DevExpress.XtraRichEdit.UI.SelectTableItem
    Friend WithEvents ShowTablePropertiesCommand As DevExpress.XtraRichEdit.UI.ShowTablePropertiesFormItem
    Friend WithEvents DeleteTableElements As DevExpress.XtraRichEdit.UI.DeleteTableElementsItem
    Friend WithEvents ShowDeleteCellsForm As DevExpress.XtraRichEdit.UI.ShowDeleteTableCellsFormItem
    Friend WithEvents DeleteTableColumns As DevExpress.XtraRichEdit.UI.DeleteTableColumnsItem
    Friend WithEvents DeleteTableRows As DevExpress.XtraRichEdit.UI.DeleteTableRowsItem
    Friend WithEvents DeleteTable As DevExpress.XtraRichEdit.UI.DeleteTableItem
    Friend WithEvents InsertRowAbove As DevExpress.XtraRichEdit.UI.InsertTableRowAboveItem
    Friend WithEvents InsertRowBelow As DevExpress.XtraRichEdit.UI.InsertTableRowBelowItem
    Friend WithEvents InsertColumnToLeft As DevExpress.XtraRichEdit.UI.InsertTableColumnToLeftItem
    Friend WithEvents InsertColumnToRight As DevExpress.XtraRichEdit.UI.InsertTableColumnToRightItem
    Friend WithEvents MergeTableCells As DevExpress.XtraRichEdit.UI.MergeTableCellsItem
    Friend WithEvents ShowSplitCellsForm As DevExpress.XtraRichEdit.UI.ShowSplitTableCellsForm
End Class
