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
    Friend WithEvents _dateColumn As DevExpress.XtraGrid.Columns.GridColumn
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
End Class
