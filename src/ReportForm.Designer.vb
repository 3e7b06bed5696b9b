<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ReportForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New(Optional ByVal taskTypeIndex As Integer = 0)
        InitializeComponent()
        _startDateEdit.DateTime = DateAdd(DateInterval.Month, -1, Now)
        _endDateEdit.DateTime = Now
        _taskTypeCombo.SelectedIndex = taskTypeIndex
        LoadData()
        _printButton.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Tasks, ExportContext.IconKind.Print)
        _newTaskButton.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Tasks, ExportContext.IconKind.Add)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
            MyBase.Dispose(disposing)
        Catch
            Throw
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents _groupControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _printButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _newTaskButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _endDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _listButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _filterLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _startDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _taskGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents _taskGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _gridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _contextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _openTaskMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _openSiteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _menuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _columnSettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _tableSettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _completedColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _taskTypeCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents _label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _statusColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _gridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _memoEditRepository As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents _allStaffCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents FilterGroupControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ExportExcelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AddButton As DevExpress.XtraEditors.SimpleButton
    Friend EndDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StartDateLabel As DevExpress.XtraEditors.LabelControl
    Friend StartDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents MainGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents MainColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MainColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MainColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MainColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MainColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MainColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MainColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MainColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MainColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MainColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContextMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ContextMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents EndDateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MainColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MainColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DetailGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DetailColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DetailColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DetailColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DetailColumn3Editor As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents FilterCheckEdit As DevExpress.XtraEditors.CheckEdit
End Class
