' Holds a DevExpress form's table-grid columns, picture editor, vertical-grid rows and buttons as
' WithEvents fields visible within the assembly. Methods with Handles clauses can therefore bind
' to these controls' events, and assigning a new object to a field moves those handlers onto it.
Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents CodeColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NameColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MainGrid4 As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' A GridView is the table-style view that a GridControl can display, and GridColumn objects
    ''' like the fields around it belong to such a view.
    ''' </summary>
    Friend WithEvents MainGridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents QuantityColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PriceColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TotalColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NotesColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CustomerColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RegionColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SaveButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DeleteButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImageColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ProductColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DiscountColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TaxColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ShippingColumn As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item is an editor definition that columns or rows can share to show images.
    ''' </summary>
    Friend WithEvents PictureEditor As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    ''' <summary>
    ''' Category rows group editor rows under headings in a vertical grid, and each editor row edits
    ''' one value.
    ''' </summary>
    Friend WithEvents GeneralCategoryRow As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents DetailsCategoryRow As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents TitleRow4 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents DescriptionRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents ImageRow As DevExpress.XtraVerticalGrid.Rows.EditorRow
End Class
