' Holds the field declarations for one part of a DevExpress form: a strip of five menu items with
' four separators, a logo picture, and a grid control with its view, columns and two in-place
' editor repository items. Each field is Friend WithEvents, so any handler in the class can bind
' to it with a Handles clause, and assigning a new object to a field moves those handlers to that
' object.
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public NotInheritable Class MainForm3

    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The separators are separate fields from the items, so their order in the menu comes from how
    ''' they are added, not from this list.
    ''' </summary>
    Friend WithEvents MenuItemOne As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemTwo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemThree As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemFour As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemFive As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SeparatorOne As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeparatorTwo As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeparatorThree As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeparatorFour As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LogoPicture As DevExpress.XtraEditors.PictureEdit
    ''' <summary>
    ''' A GridControl shows data through a view; DataGridView2 is a GridView that can fill that
    ''' role.
    ''' </summary>
    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataGridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ColumnOne2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnTwo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnThree As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnFour2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnFive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnSix As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ColumnSeven As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A repository item defines an editor that a column can use for in-place editing; it does
    ''' nothing until a column refers to it.
    ''' </summary>
    Friend WithEvents LookupEditor As RepositoryItemSearchLookUpEdit
    Friend WithEvents SecondaryGridView3 As GridView
    Friend WithEvents ColumnEight2 As GridColumn
    Friend WithEvents ComboEditor As RepositoryItemComboBox
    Friend WithEvents ColumnNine2 As GridColumn
    Friend WithEvents ColumnTen2 As GridColumn
End Class
