' Declares, as part of the GridEditForm form class, the controls used for record editing: nine
' vertical-grid editor rows, two grid controls with their views and columns, and one more grid
' control. Because the fields are WithEvents, methods in the class can handle their events with
' Handles clauses, and assigning a new object to a field moves those handlers to it.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Card
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraGrid.Menu
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows

Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each EditorRow is one row of a DevExpress vertical grid, showing a single value with its own
    ''' editor.
    ''' </summary>
    Friend WithEvents NameRow2 As EditorRow
    Friend WithEvents AddressRow2 As EditorRow
    Friend WithEvents PhoneRow2 As EditorRow
    Friend WithEvents EmailRow2 As EditorRow
    Friend WithEvents CityRow As EditorRow
    Friend WithEvents CountryRow As EditorRow
    Friend WithEvents PostalCodeRow As EditorRow
    Friend WithEvents StateRow As EditorRow
    Friend WithEvents NotesRow2 As EditorRow
    ''' <summary>
    ''' A GridControl shows data through a view such as a GridView, and GridColumn objects make up
    ''' that view's columns.
    ''' </summary>
    Friend WithEvents MainGrid3 As GridControl
    Friend WithEvents MainGridView7 As GridView
    Friend WithEvents IdColumn As GridColumn
    Friend WithEvents NameColumn6 As GridColumn
    Friend WithEvents DateColumn5 As GridColumn
    Friend WithEvents AmountColumn As GridColumn
    Friend WithEvents StatusColumn As GridColumn
    Friend WithEvents TotalColumn As GridColumn
    Friend WithEvents QuantityColumn3 As GridColumn
    Friend WithEvents CodeColumn4 As GridColumn
    Friend WithEvents DescriptionColumn As GridColumn
    Friend WithEvents SecondaryGrid3 As GridControl
    Friend WithEvents SecondaryGridView4 As GridView
    Friend WithEvents SortColumn As GridColumn
    Friend WithEvents FilterColumn As GridColumn
    Friend WithEvents KeyColumn As GridColumn
    ''' <summary>
    ''' ChildGrid is the only grid control here with no view or column fields declared alongside it.
    ''' </summary>
    Friend WithEvents ChildGrid As GridControl
End Class
