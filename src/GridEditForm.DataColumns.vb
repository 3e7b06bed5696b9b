' Declares, in one part of a partial form class, the grid control, grid views, columns, repository
' editors, tab page and group control as Friend WithEvents fields. Because the fields are
' WithEvents, handlers declared with Handles anywhere in the class bind to whatever instance a
' field holds, and assigning a new object to a field moves those handlers to it.
Imports System.Data.SqlClient
Imports System.Data.SqlDbType
Imports DevExpress.XtraEditors
Imports DURU_Helper
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraBars
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraBars.Ribbon.GalleryControl
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Skins
Imports DevExpress.BonusSkins
Imports DevExpress.XtraTab
Imports DevExpress.XtraGrid

Partial Public NotInheritable Class GridEditForm
    Inherits XtraForm

    Friend WithEvents DataColumn1 As GridColumn
    Friend WithEvents DataColumn2 As GridColumn
    Friend WithEvents DataColumn3 As GridColumn
    Friend WithEvents DataColumn4 As GridColumn
    ''' <summary>
    ''' A repository item is an editor template that many grid columns can share through their
    ''' ColumnEdit property, so changing its settings affects every column that points at it.
    ''' </summary>
    Friend WithEvents TextEditRepository As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DataColumn5 As GridColumn
    Friend WithEvents DataColumn6 As GridColumn
    Friend WithEvents MainGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataColumn7 As GridColumn
    Friend WithEvents DataColumn8 As GridColumn
    Friend WithEvents DataColumn9 As GridColumn
    ''' <summary>
    ''' A search look-up editor shows its drop-down rows through a grid view of its own.
    ''' </summary>
    Friend WithEvents SearchLookUpRepository1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents SecondaryGridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataColumn10 As GridColumn
    Friend WithEvents ComboBoxRepository As RepositoryItemComboBox
    Friend WithEvents DataColumn11 As GridColumn
    Friend WithEvents DataColumn12 As GridColumn
    Friend WithEvents SearchLookUpRepository2 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents TertiaryGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataColumn13 As GridColumn
    Friend WithEvents DataColumn14 As GridColumn
    Friend WithEvents DataColumn15 As GridColumn
    Friend WithEvents DataColumn16 As GridColumn
    Friend WithEvents DataColumn17 As GridColumn
    Friend WithEvents DataColumn18 As GridColumn
    Friend WithEvents DataColumn19 As GridColumn
    ''' <summary>
    ''' A tab page's controls are shown only while that page is the selected one in its tab control.
    ''' </summary>
    Friend WithEvents DetailTabPage As XtraTabPage
    Friend WithEvents DetailGroupControl As GroupControl
End Class
