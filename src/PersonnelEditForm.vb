Imports System.Data.Sql
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class PersonnelEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Declared WithEvents, so any method with a Handles clause naming this field is attached to
    ''' whatever object the field holds, and assigning a new object moves those handlers to it. A
    ''' repository item holds editor settings that grid rows or cells use; it is not a control
    ''' itself.
    ''' </summary>
    Friend WithEvents RepositoryItemSearchLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' A CategoryRow is a header that groups child rows in a vertical grid and holds no value of
    ''' its own.
    ''' </summary>
    Friend WithEvents categoryMesleki As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    ''' <summary>
    ''' Each EditorRow shows one value in the vertical grid, edited through the editor its
    ''' properties assign.
    ''' </summary>
    Friend WithEvents rowfoto As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowadsoyad As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowTCKimlik As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowMeslek As DevExpress.XtraVerticalGrid.Rows.EditorRow
    ''' <summary>
    ''' Menu items raise Click, and any Handles clause on these WithEvents fields receives it.
    ''' </summary>
    Friend WithEvents FotoğrafYükleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FotoğrafıSilToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Each GridColumn defines one column of a GridView, such as which field it shows.
    ''' </summary>
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemSearchLookUpEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit2View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents rowGorev As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rowbelgeno As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowsicilno As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowIseBaslamaT As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAyrilmaT As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowvizet As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categoryGenel As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowAdres As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEvtel As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcep As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents roweposta As DevExpress.XtraVerticalGrid.Rows.EditorRow
    ''' <summary>
    ''' SimpleButton Click events reach handlers through Handles clauses on these fields.
    ''' </summary>
    Friend WithEvents CmdKaydet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdKapat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents rowYDSSifre As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowmanuel As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents CmdYazdır As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' A RepositoryItemTextEdit configures a text editor that one or more rows can share.
    ''' </summary>
    Friend WithEvents RepositoryItemTextEditTC As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

    Friend WithEvents CmdPersonelSil As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Dim at class level declares Private fields. Until something assigns them, _selectedId is 0,
    ''' _photoPath and _searchText are Nothing, and _isDirty is False.
    ''' </summary>
    Dim _selectedId As Integer
    ''' <summary>
    ''' Calling a member such as Length on a String field still at Nothing throws
    ''' NullReferenceException, while comparing it with = treats Nothing as an empty string.
    ''' </summary>
    Dim _photoPath As String
    Dim _searchText As String
    Dim _isDirty As Boolean
End Class
