Partial Public NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents CategoryComboBox As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents ItemGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents ItemGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColumnName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnQuantity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnOwner As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnRegion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnSupplier As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnCreated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnUpdated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NavigationAccordion As DevExpress.XtraBars.Navigation.AccordionControl
    Friend WithEvents NavigationContent As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents PreviewGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents PreviewGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents PreviewContent As DevExpress.XtraBars.Navigation.AccordionContentContainer
    Friend WithEvents DetailGrid As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents DetailRowFirst As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents DetailRowSecond As DevExpress.XtraVerticalGrid.Rows.EditorRow
End Class
