Partial Public NotInheritable Class GridForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents CustomersGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColumnOne As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnTwo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnThree As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnFour As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnFive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnSix As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnSeven As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnEight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnNine As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnTen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnEleven As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnTwelve As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnThirteen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnFourteen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnFifteen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnSixteen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnSeventeen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnEighteen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnNineteen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ActionButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OptionCheckBox As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
