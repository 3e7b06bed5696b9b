' Declares the form's DevExpress editors, grid columns, grid views, dialog and labels as Friend
' WithEvents fields of the partial class. WithEvents lets Handles clauses attach handlers to each
' field, and assigning a new instance to a field moves those handlers to that instance.
Imports System.ServiceModel
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.Data

Partial Public NotInheritable Class DataEntryForm
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' A grid column holds field binding and display settings, and it only shows once it is in a
    ''' view's Columns collection.
    ''' </summary>
    Friend WithEvents IdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AmountColumn As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' SearchLookUpEdit shows its searchable popup list through a grid view and reports the chosen
    ''' row's value through EditValue.
    ''' </summary>
    Friend WithEvents CustomerLookup2 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents CustomerGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ProductLookup As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents ProductGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ProductColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents QuantityColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PriceColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TotalColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImportDialog As DevExpress.XtraEditors.XtraOpenFileDialog
    ''' <summary>
    ''' Each SpinEdit exposes its number as a Decimal through Value.
    ''' </summary>
    Friend WithEvents QuantitySpin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DiscountSpin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ActiveCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SaveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton3 As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A repository item is an editor template used by grid cells, not a control placed on the
    ''' form.
    ''' </summary>
    Friend WithEvents NoteEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DocumentDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ApprovedCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PhotoBox As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WeightSpin As DevExpress.XtraEditors.SpinEdit
    ''' <summary>
    ''' VGridControl lays records out vertically, one row per field.
    ''' </summary>
    Friend WithEvents DetailGrid As DevExpress.XtraVerticalGrid.VGridControl

End Class
