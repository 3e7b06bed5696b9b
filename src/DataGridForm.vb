' Designer-side half of a DevExpress form that holds the controls it shows: two personnel grids
' with their views and columns, a summary grid, print, refresh and add buttons, a right-click menu
' and a docking panel that hosts the secondary grid. The constructor builds the controls through
' InitializeComponent and then records a filter string. Dispose releases the component container
' and the base form. Any exception raised during disposal is passed to ErrorReporter and then
' rethrown.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class DataGridForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers declared with Handles clauses attach to these controls, and Friend
    ''' access lets other code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents _gridControlPersonnel As DevExpress.XtraGrid.GridControl
    Friend WithEvents _gridViewPersonnel As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _printButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _contextMenuStrip As ContextMenuStrip
    Friend WithEvents _columnPropertiesMenuItem As ToolStripMenuItem
    Friend WithEvents _tablePropertiesMenuItem As ToolStripMenuItem
    Friend WithEvents _dockManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents _dockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents _dockPanelContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents _gridControlSecondary As DevExpress.XtraGrid.GridControl
    Friend WithEvents _gridViewSecondary As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _printSecondaryButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _gridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _uydsMenuItem As ToolStripMenuItem
    Friend WithEvents _openPersonnelListMenuItem As ToolStripMenuItem
    Friend WithEvents _openUydsPersonnelMenuItem As ToolStripMenuItem
    Friend WithEvents _firstSeparator As ToolStripSeparator
    Friend WithEvents _refreshButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _groupControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _secondSeparator As ToolStripSeparator
    Friend WithEvents _personnelDetailMenuItem As ToolStripMenuItem
    Friend WithEvents _thirdSeparator As ToolStripSeparator
    Friend WithEvents _gridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Repository items are in-place editor settings that a grid column can use to display or edit
    ''' its cells.
    ''' </summary>
    Friend WithEvents _pictureEditor As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents _gridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _responsibilityAreaColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _validResponsibilityAreaColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _remainingAreaColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _departureDateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _authorGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _gridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _emailEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _mobileEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _gridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _textAreaEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _openUydsListButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _addNewPersonnelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _gridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _summaryGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents _gridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _departedGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _authorHistoryGridView As DevExpress.XtraGrid.Views.Grid.GridView

    ''' <summary>
    ''' Holds the constructor argument, so it is "Aktif" when the form is created with New() and no
    ''' argument.
    ''' </summary>
    Dim _filterValue As String
    ''' <summary>
    ''' As a Single field, this starts at 0 until something assigns it.
    ''' </summary>
    Dim _scaleFactor As Single

#Region "YENİ"
    ''' <summary>
    ''' InitializeComponent runs before the filter is stored, so any handler that fires while the
    ''' controls are being built still sees _filterValue as Nothing.
    ''' </summary>
    Sub New(Optional e As String = "Aktif")
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _filterValue = e
    End Sub

#End Region

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Disposal runs inside a Try so that a failure is reported before it leaves the form.
        Try
            ' disposing is False on the finalizer path, and there the container is left alone. The
            ' Nothing check covers a form whose container was never created.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
            ' The base form's own cleanup runs whenever the step above completes without throwing,
            ' including when there is no container.
            MyBase.Dispose(disposing)
        Catch ex As Exception
            ' ErrorReporter receives the exception, the form and the disposing flag. The bare
            ' Throw then rethrows the same exception with its original stack trace, so the caller
            ' still sees the failure.
            ErrorReporter.HandleFormError(ex, Me, disposing)
            Throw
        End Try
    End Sub

End Class
