' Declares the form's grid, vertical-grid, editor, menu and column controls as Friend WithEvents
' fields, so handlers in the other parts of this partial class can bind to them with Handles
' clauses.
Imports System.Data.SqlClient
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows
Imports DRAVATRA_Helper

Partial Public NotInheritable Class PersonnelEditForm
    Inherits XtraForm

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a new instance moves every Handles-bound
    ''' handler from the old control to the new one, and a field left as Nothing raises no events.
    ''' </summary>
    Friend WithEvents PropertyGrid As VGridControl
    Friend WithEvents ImageOpenDialog As XtraOpenFileDialog
    Friend WithEvents PhotoEditor As RepositoryItemPictureEdit
    Friend WithEvents CustomerLookUp As RepositoryItemSearchLookUpEdit
    Friend WithEvents MainGridView As GridView
    ''' <summary>
    ''' The field has the same name as its type, so the type is written fully qualified to keep the
    ''' two apart.
    ''' </summary>
    Friend WithEvents CategoryRow As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents NameRow As EditorRow
    Friend WithEvents PriceRow As EditorRow
    Friend WithEvents QuantityRow As EditorRow
    Friend WithEvents NotesRow As EditorRow
    ''' <summary>
    ''' These are Windows Forms types, not DevExpress ones, and they are written fully qualified
    ''' because System.Windows.Forms is not imported.
    ''' </summary>
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExportMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NameColumn As GridColumn
    Friend WithEvents PriceColumn As GridColumn
    Friend WithEvents QuantityColumn As GridColumn
    Friend WithEvents ProductLookUp As RepositoryItemSearchLookUpEdit
    ''' <summary>
    ''' Despite the name, this field is a VGridControl, the same vertical grid type as PropertyGrid,
    ''' not a GridView.
    ''' </summary>
    Friend WithEvents DetailGridView As VGridControl
    Friend WithEvents DescriptionRow As EditorRow
    Friend WithEvents DateColumn As GridColumn
    Friend WithEvents TotalColumn As GridColumn
    Friend WithEvents CodeTextEditor As RepositoryItemTextEdit
    Friend WithEvents StatusRow As EditorRow
    Friend WithEvents CreatedRow As EditorRow
    Friend WithEvents ModifiedRow As EditorRow
    Friend WithEvents OwnerRow As EditorRow
    Friend WithEvents ReferenceRow As EditorRow
End Class
