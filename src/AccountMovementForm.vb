' A DevExpress form for browsing account movements: a date range from two date editors, a grid of
' records with income and expense columns and search-lookup and combo-box cell editors, a docked
' panel, and buttons for listing, printing, new movements and item definitions. The constructor
' builds the designer controls, sets the range to end at the current moment, fills the record
' table, then calls LoadRecords. Dispose releases the designer's component container before the
' base form cleans up.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class AccountMovementForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer

    Friend WithEvents _contextMenuStrip As ContextMenuStrip
    Friend WithEvents _columnPropertiesMenuItem As ToolStripMenuItem
    Friend WithEvents _tablePropertiesMenuItem As ToolStripMenuItem
    Friend WithEvents _groupControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _printButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _listButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _endDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _startDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _labelControl As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _dockManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents _dockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents _dockPanelContainer As DevExpress.XtraBars.Docking.ControlContainer
    ''' <summary>
    ''' The grid that shows the records; `_currentAccountView` is its main view, and the lookup and
    ''' combo repositories below act as its cell editors.
    ''' </summary>
    Friend WithEvents _currentAccountGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents _currentAccountView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _extraColumn71 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _dateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _extraColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _companyLookupRepository As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents _defaultView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _extraColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _incomeExpenseRepository As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents _descriptionColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _itemColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _itemRepository As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents _itemRepositoryView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _extraColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _extraColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _extraColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _extraColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _incomeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _expenseColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _extraColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _extraColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _extraColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _extraColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _extraColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _newMovementButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _defineItemButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _checkEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents _extraColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _extraColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _extraColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _extraColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _extraColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _deleteMenuSeparator As ToolStripSeparator

    ''' <summary>
    ''' The form's record table, filled once in the constructor before LoadRecords runs and kept for
    ''' the form's lifetime.
    ''' </summary>
    Private _recordsTable As DataTable

    Public Sub New()
        ' Bu çağrı, Windows Form Tasarımcısı için gereklidir.
        InitializeComponent()
        ' The start date is found by shifting the current time with DateAdd, using an interval and
        ' an amount read from EmbeddedData. The integer is cast to DateInterval, so it must match
        ' one of that enum's members.
        _startDateEdit.EditValue = DateAdd(CType(EmbeddedData.ReadInt32(68300), DateInterval), EmbeddedData.ReadDouble(68304), Date.Now)
        ' Because the end date is the moment the form opens, records made later fall outside the
        ' range until it is changed.
        _endDateEdit.EditValue = Date.Now

        _recordsTable = New DataTable
        ' PageScraper.cariTablo is called with an empty string, and whatever table it returns
        ' becomes the form's record table.
        _recordsTable = PageScraper.cariTablo(String.Empty)
        ' This call comes last, so both dates and the record table are already set when
        ' LoadRecords runs.
        LoadRecords()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, which is when Dispose is
        ' called directly rather than from a finalizer.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base Dispose runs either way, so the form's own controls and window handle are
        ' released.
        MyBase.Dispose(disposing)
    End Sub
End Class
