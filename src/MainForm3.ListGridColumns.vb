' Declares the form's shared bar button, two in-place repository editors, two grid views and 21
' grid columns as Friend WithEvents fields. Nothing is created or configured here, so each field
' stays Nothing until it is assigned.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Partial Public NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Because the field is WithEvents, Handles clauses bind to whatever object it currently holds:
    ''' assigning a new object moves those handlers to it, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents ActionButton2 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A repository item holds editor settings that grid columns can reference through ColumnEdit,
    ''' so one instance can serve many cells without each cell owning an editor.
    ''' </summary>
    Friend WithEvents TextEditRepository2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents LookUpEditRepository As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents ListGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DetailGridView As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' Renaming any of these column fields breaks every Handles clause and reference that uses the
    ''' old name, so keep the irregular suffixes as they are.
    ''' </summary>
    Friend WithEvents GridColumn01 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn02 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn032 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn04 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn052 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn062 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn072 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn082 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn09 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn102 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1110 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1210 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn142 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn152 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn173 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn182 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn192 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn202 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
End Class
