' Declares the spreadsheet ribbon's command bar items as Friend WithEvents fields of the form:
' twenty-three button items, five sub items and one check item, all of DevExpress spreadsheet
' command bar types. Because each field is WithEvents, a handler in the class that names it in a
' Handles clause is bound to whatever instance the field holds at the time. Assigning a new
' instance moves those handlers to it, and assigning Nothing detaches them. Friend access lets any
' code in the same assembly reach each item directly.
Imports App.Forms.SpreadsheetRibbonForm
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports ReportDizaynıYap
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraSpreadsheet.Model
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports DevExpress.XtraReports.Native
Imports OfisOtomasyonu
Imports DevExpress.XtraPrinting.Preview
Imports DevExpress.Data.Filtering
Imports DevExpress.XtraEditors.Repository

Partial Public NotInheritable Class SpreadsheetRibbonForm

    Inherits RibbonForm

    ''' <summary>
    ''' Each field is Nothing until an instance is assigned to it, so reading its properties before
    ''' that throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents CommandButtonItem01 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' A sub item is a drop-down container. Declaring it next to certain buttons does not put those
    ''' buttons inside it, because the order of fields in a class sets no ribbon layout.
    ''' </summary>
    Friend WithEvents CommandSubItem01 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents CommandButtonItem02 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonItem03 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonItem04 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonItem05 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonItem06 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandSubItem02 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents CommandButtonItem07 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonItem08 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonItem09 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonItem10 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandSubItem03 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents CommandButtonItem11 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonItem12 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonItem13 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonItem14 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonItem15 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonItem16 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandSubItem04 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents CommandButtonItem17 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonItem18 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' Unlike the button items, this check item keeps a checked state, so a handler should read
    ''' that state rather than treat the event as a plain click.
    ''' </summary>
    Friend WithEvents CommandCheckItem012 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents CommandButtonItem19 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonItem20 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandSubItem05 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents CommandButtonItem21 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents CommandButtonItem22 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' This is the last of the twenty-three button items. A new item needs its own WithEvents field
    ''' of the matching type before a Handles clause can refer to it.
    ''' </summary>
    Friend WithEvents CommandButtonItem23 As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem

End Class
