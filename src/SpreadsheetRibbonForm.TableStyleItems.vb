' Declares part of a ribbon form for a DevExpress spreadsheet, holding fields for table-related
' ribbon controls: button gallery drop-down items, gallery drop-downs, check items, a table-rename
' caption and item with a text editor, a table-styles gallery and a button. Every field is Friend
' and WithEvents, so code elsewhere in the class or assembly can create these controls and attach
' handlers with Handles clauses. Nothing here creates or wires a control, so each field stays
' Nothing until something assigns it.
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSplashScreen
Imports System.Drawing.Printing
Imports Microsoft.Win32
Imports System.Data.SqlClient
Imports DevExpress.LookAndFeel

Partial Public NotInheritable Class SpreadsheetRibbonForm ' RibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new instance moves any Handles-clause handlers
    ''' from the old object to the new one, and assigning Nothing detaches them, so replacing a
    ''' control through this field keeps its event wiring.
    ''' </summary>
    Friend WithEvents ButtonGalleryItemPrimary As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    ''' <summary>
    ''' A gallery drop-down field follows each gallery item field, but nothing in these declarations
    ''' links any item to a particular drop-down.
    ''' </summary>
    Friend WithEvents GalleryDropDownPrimary As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SubItemMenu As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents ButtonGalleryItemSecondary As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDownSecondary As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents ButtonGalleryItemTertiary As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDownTertiary As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents ButtonGalleryItemQuaternary As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDownQuaternary As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents ButtonGalleryItemQuinary As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDownQuinary As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents ButtonGalleryItemSenary As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDownSeptenary As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents ButtonGalleryItemOctonary As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDownNonary As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents ButtonGalleryItemDenary As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents GalleryDropDownUndenary As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    ''' <summary>
    ''' The rename caption and rename item are separate controls, and the text-edit repository item
    ''' below holds editor settings rather than being a control placed on the ribbon itself.
    ''' </summary>
    Friend WithEvents RenameTableCaption As DevExpress.XtraSpreadsheet.UI.RenameTableItemCaption
    Friend WithEvents RenameTableItem As DevExpress.XtraSpreadsheet.UI.RenameTableItem
    Friend WithEvents TextEditItem As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    ''' <summary>
    ''' Check items show an on or off state, unlike the plain button item declared last.
    ''' </summary>
    Friend WithEvents CheckItemPrimary As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents CheckItemSecondary As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents CheckItemTertiary As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents CheckItemQuaternary As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents CheckItemQuinary As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents CheckItemSenary As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents CheckItemSeptenary As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    ''' <summary>
    ''' Holds the table-styles gallery item, which has no drop-down field declared beside it, unlike
    ''' the button gallery items above.
    ''' </summary>
    Friend WithEvents GalleryTableStylesItem As DevExpress.XtraSpreadsheet.UI.GalleryTableStylesItem
    Friend WithEvents ButtonItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem

End Class
