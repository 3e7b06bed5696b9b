' Declares, without creating, a data-entry form's controls: a dock manager with one panel and its
' container, a grid with its view, sixteen columns and three cell editors, and a group box with
' four labels. Each field is Friend and WithEvents, so Handles clauses can bind its events, and
' stays Nothing until assigned.
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public NotInheritable Class DataEntryForm
    Inherits XtraForm

    ''' <summary>
    ''' The DockManager owns dock panels, and a panel's ControlContainer is the surface its child
    ''' controls sit on.
    ''' </summary>
    Friend WithEvents DockingManager As DockManager
    Friend WithEvents MainDockPanel As DockPanel
    Friend WithEvents SidePanelContainer As ControlContainer
    Friend WithEvents DataGrid As GridControl
    ''' <summary>
    ''' The GridView renders the GridControl's rows, and the GridColumn fields belong to it.
    ''' </summary>
    Friend WithEvents DataGridView As GridView
    Friend WithEvents ColumnOne As GridColumn
    Friend WithEvents ColumnTwo As GridColumn
    Friend WithEvents ColumnThree As GridColumn
    Friend WithEvents ColumnFour As GridColumn
    ''' <summary>
    ''' Repository items hold editor settings that columns share by pointing their ColumnEdit at
    ''' them.
    ''' </summary>
    Friend WithEvents TextEditRepository As RepositoryItemTextEdit
    Friend WithEvents ColumnFive As GridColumn
    Friend WithEvents PictureEditRepository As RepositoryItemPictureEdit
    Friend WithEvents ColumnSix As GridColumn
    Friend WithEvents ColumnSeven As GridColumn
    Friend WithEvents ColumnEight As GridColumn
    Friend WithEvents ColumnNine As GridColumn
    Friend WithEvents ColumnTen As GridColumn
    Friend WithEvents ColumnEleven As GridColumn
    Friend WithEvents ColumnTwelve As GridColumn
    Friend WithEvents ColumnThirteen As GridColumn
    Friend WithEvents ColumnFourteen As GridColumn
    Friend WithEvents ColumnFifteen As GridColumn
    Friend WithEvents ColumnSixteen As GridColumn
    Friend WithEvents MemoEditRepository As RepositoryItemMemoEdit
    Friend WithEvents GroupPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents FirstLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SecondLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ThirdLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FourthLabel As DevExpress.XtraEditors.LabelControl
End Class
