' Declares the controls of a DevExpress form as Friend WithEvents fields: three group boxes, a
' status label, a region combo box, and a grid with a banded view holding seventeen banded columns
' plus a combo-box repository item.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.BandedGrid

Partial Public NotInheritable Class GridForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents lets methods with Handles clauses on these fields receive their events, and
    ''' assigning a new object to a field moves those handlers onto it.
    ''' </summary>
    Friend WithEvents FilterGroupBox As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DetailsGroupBox As DevExpress.XtraEditors.GroupControl
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SummaryGroupBox As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' A repository item describes an in-cell editor that grid columns can share, separate from the
    ''' standalone RegionComboBox.
    ''' </summary>
    Friend WithEvents ComboRepository As RepositoryItemComboBox
    Friend WithEvents RegionComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BandedView As BandedGridView
    Friend WithEvents ColumnAmount As BandedGridColumn
    Friend WithEvents ColumnQuantity As BandedGridColumn
    Friend WithEvents ColumnPrice As BandedGridColumn
    Friend WithEvents ColumnTotal As BandedGridColumn
    Friend WithEvents ColumnDate As BandedGridColumn
    Friend WithEvents ColumnCode As BandedGridColumn
    Friend WithEvents ColumnName As BandedGridColumn
    Friend WithEvents ColumnStatus As BandedGridColumn
    Friend WithEvents ColumnNote As BandedGridColumn
    Friend WithEvents ColumnOwner As BandedGridColumn
    Friend WithEvents ColumnRegion As BandedGridColumn
    Friend WithEvents ColumnCategory As BandedGridColumn
    Friend WithEvents ColumnSupplier As BandedGridColumn
    Friend WithEvents ColumnTax As BandedGridColumn
    Friend WithEvents ColumnDiscount As BandedGridColumn
    Friend WithEvents ColumnUnit As BandedGridColumn
    Friend WithEvents ColumnCurrency As BandedGridColumn
End Class
