<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ReportForm
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New(Optional ByVal taskTypeIndex As Integer = 0)
        InitializeComponent()
        StartDateEdit.DateTime = DateAdd(DateInterval.Month, -1, Now)
        EndDateEdit.DateTime = Now
        StatusComboBoxEdit.SelectedIndex = taskTypeIndex
        LoadData()
        ExportExcelButton.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Tasks, ExportContext.IconKind.Print)
        AddButton.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Tasks, ExportContext.IconKind.Add)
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

    Friend WithEvents FilterGroupControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ExportExcelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AddButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EndDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StartDateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StartDateEdit As DevExpress.XtraEditors.DateEdit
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
