' Declares, on a sealed ribbon form, fields for spreadsheet command bar items, a pivot-style
' gallery, and the chart-tools category with its chart design and layout pages and groups. Every
' field is WithEvents, so a handler bound with a Handles clause follows whichever object the field
' currently holds. Assigning a new object to a field moves the handler to that object. Each field
' starts as Nothing until something is assigned to it.
Partial Public NotInheritable Class SpreadsheetRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The button, sub-item and check-item fields have only ordinal names, and nothing here ties a
    ''' name to a command, so a field's role must be found from what is assigned to it.
    ''' </summary>
    Friend WithEvents PrimaryButtonItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' A sub-item is a drop-down container; declaring buttons next to it does not put them inside
    ''' it.
    ''' </summary>
    Friend WithEvents PrimarySubItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SecondaryButtonItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents TertiaryButtonItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents QuaternaryButtonItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents QuinaryButtonItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SecondarySubItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SenaryButtonItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SeptenaryButtonItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents OctonaryButtonItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents NonaryButtonItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents DenaryButtonItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents TertiarySubItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents UndenaryButtonItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents DuodenaryButtonItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' Check items keep a checked state in addition to running a command, unlike the plain buttons
    ''' above.
    ''' </summary>
    Friend WithEvents PrimaryCheckItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents SecondaryCheckItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents TertiaryCheckItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents QuaternaryCheckItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents PivotStylesGalleryItem As DevExpress.XtraSpreadsheet.UI.GalleryPivotStylesItem
    ''' <summary>
    ''' The declaration order follows the category, page and group nesting suggested by the types,
    ''' but declaring a field does not place it in the ribbon.
    ''' </summary>
    Friend WithEvents ChartToolsPageCategory As DevExpress.XtraSpreadsheet.UI.ChartToolsRibbonPageCategory
    Friend WithEvents ChartsDesignPage As DevExpress.XtraSpreadsheet.UI.ChartsDesignRibbonPage
    Friend WithEvents ChartsDesignTypeGroup As DevExpress.XtraSpreadsheet.UI.ChartsDesignTypeRibbonPageGroup
    Friend WithEvents ChartsDesignDataGroup As DevExpress.XtraSpreadsheet.UI.ChartsDesignDataRibbonPageGroup
    Friend WithEvents ChartsDesignLayoutsGroup As DevExpress.XtraSpreadsheet.UI.ChartsDesignLayoutsRibbonPageGroup
    Friend WithEvents ChartsDesignStylesGroup As DevExpress.XtraSpreadsheet.UI.ChartsDesignStylesRibbonPageGroup
    Friend WithEvents ChartsDesignLocationGroup As DevExpress.XtraSpreadsheet.UI.ChartsDesignLocationRibbonPageGroup
    Friend WithEvents ChartsLayoutPage As DevExpress.XtraSpreadsheet.UI.ChartsLayoutRibbonPage
    ''' <summary>
    ''' The layout page has only the axes group here, while the design page has five groups.
    ''' </summary>
    Friend WithEvents ChartsLayoutAxesGroup As DevExpress.XtraSpreadsheet.UI.ChartsLayoutAxesRibbonPageGroup
End Class
