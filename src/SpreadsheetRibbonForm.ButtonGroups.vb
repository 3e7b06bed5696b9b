' Declares the ribbon form's spreadsheet command items as Friend WithEvents fields: four bar
' button groups, spreadsheet command buttons, check items, sub-items, a number-format item and a
' popup gallery editor. The form derives from the DevExpress RibbonForm and cannot be inherited.
' Each field stays Nothing until assigned. Because each field is WithEvents, assigning a new
' instance moves any Handles-clause handlers onto that instance, so handlers follow whatever
' object the field currently holds.
Partial Public NotInheritable Class SpreadsheetRibbonForm
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' Field names carry only an ordinal, so the command an item runs cannot be read from its name.
    ''' </summary>
    Friend WithEvents FirstButtonGroup As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents FirstSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SecondSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents FirstCheckItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents FirstSubItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SecondCheckItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem
    Friend WithEvents ThirdSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents FourthSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents FifthSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SecondButtonGroup As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents ChangeNumberFormatButton As DevExpress.XtraSpreadsheet.UI.ChangeNumberFormatItem
    ''' <summary>
    ''' This is an editor definition (a repository item), not a bar item, so it shows nothing on the
    ''' ribbon by itself.
    ''' </summary>
    Friend WithEvents NumberFormatGalleryEdit As DevExpress.XtraEditors.Repository.RepositoryItemPopupGalleryEdit
    Friend WithEvents ThirdButtonGroup As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents SecondSubItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SixthSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents SeventhSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents EighthSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents NinthSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents TenthSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents EleventhSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents TwelfthSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents ThirteenthSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' Declaring items after a group field does not put them into that group; declaration order
    ''' sets no membership.
    ''' </summary>
    Friend WithEvents FourthButtonGroup As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents FourteenthSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents FifteenthSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    Friend WithEvents ThirdSubItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents FourthSubItem As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem
    Friend WithEvents SixteenthSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
    ''' <summary>
    ''' Replacing this or any other field with a new instance leaves the old instance's handlers
    ''' detached.
    ''' </summary>
    Friend WithEvents SeventeenthSpreadsheetButton As DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem
End Class
