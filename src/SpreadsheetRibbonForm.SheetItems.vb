' Declares the spreadsheet command bar items of a sealed ribbon form as Friend WithEvents fields
' in one part of a partial class. The Imports lets these item types be named without their
' namespace. Each field holds Nothing until it is assigned.
Imports DevExpress.XtraSpreadsheet.UI

Partial Public NotInheritable Class SpreadsheetRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    ''' <summary>
    ''' Because the fields are WithEvents, a Handles clause on one binds to the item the field
    ''' currently holds, and assigning a new item moves those handlers to it.
    ''' </summary>
    Friend WithEvents ButtonItem01 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem02 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem03 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem04 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem05 As SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' A sub item can hold links to other bar items, so it appears as a drop-down.
    ''' </summary>
    Friend WithEvents SubItem01 As SpreadsheetCommandBarSubItem
    Friend WithEvents ButtonItem06 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem07 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem08 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem09 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem10 As SpreadsheetCommandBarButtonItem
    Friend WithEvents SubItem02 As SpreadsheetCommandBarSubItem
    Friend WithEvents ButtonItem11 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem12 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem13 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem14 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem15 As SpreadsheetCommandBarButtonItem
    Friend WithEvents SubItem03 As SpreadsheetCommandBarSubItem
    Friend WithEvents ButtonItem16 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem17 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem18 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem19 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem20 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem21 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem22 As SpreadsheetCommandBarButtonItem
    Friend WithEvents ButtonItem23 As SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' This field has its own item type rather than the shared button type.
    ''' </summary>
    Friend WithEvents SheetTabColorItem As ChangeSheetTabColorItem
    Friend WithEvents ButtonItem24 As SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' A check item keeps a checked state between clicks.
    ''' </summary>
    Friend WithEvents CheckItem01 As SpreadsheetCommandBarCheckItem
End Class
