' Declares the ribbon items of a DevExpress spreadsheet ribbon form as fields: plain command
' buttons, gallery drop-down buttons each declared next to a CommandBarGalleryDropDown, two
' sub-menus and three check items. Every field is Friend WithEvents, so code in the same assembly
' can reach it and methods of this partial class can handle its events through Handles clauses.
' Nothing here creates an instance, so each field stays Nothing until another part of the class
' assigns it.
Partial Public NotInheritable Class SpreadsheetRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Spreadsheet command buttons; because they are WithEvents, assigning a new instance to one of
    ''' them moves any Handles-clause event wiring over to that instance.
    ''' </summary>
    Friend WithEvents CommandButton012 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton02 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton03 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton042 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton052 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton06 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton072 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' Each gallery drop-down button is declared beside a CommandBarGalleryDropDown field, but this
    ''' code sets no link between the two.
    ''' </summary>
    Friend WithEvents GalleryButton01 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDown013 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents GalleryButton02 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDown02 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents GalleryButton03 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDown03 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents GalleryButton04 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDown04 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents GalleryButton05 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDown05 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents GalleryButton06 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDown06 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents GalleryButton07 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDown07 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    ''' <summary>
    ''' Further command buttons, declared apart from the first group of seven.
    ''' </summary>
    Friend WithEvents CommandButton08 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButton09 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' A spreadsheet command sub-item, the bar item type that groups other items under one
    ''' drop-down menu.
    ''' </summary>
    Friend WithEvents CommandSubMenu012 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    ''' <summary>
    ''' Check items, which keep a checked state in addition to running a command.
    ''' </summary>
    Friend WithEvents CommandCheckItem01 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents CommandCheckItem02 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents CommandCheckItem03 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents CommandButton10 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandSubMenu022 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem

End Class
