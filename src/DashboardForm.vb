Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class DashboardForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents _accordionElement9 As DevExpress.XtraBars.Navigation.AccordionControlElement
    Friend WithEvents _gridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents _gridViewHakedis As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _gridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _dockManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents _groupControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _listButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _dateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _dateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _labelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _dockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents _dockPanelContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents _printButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _contextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _tableSettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _columnSettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _gridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _siteOpenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _barManager As DevExpress.XtraBars.BarManager
    Friend WithEvents _barDockTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _barDockBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _barDockLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _barDockRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents _barButtonItem As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barCheckItem As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents _gridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _memoEditRepository As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents _progressOpenMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _gridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumnF1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumnF2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumnAraToplam As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumnTevkifatOran As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumnF3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumnBeyanKdv As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumnF5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumnF6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumnF9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _checkedCompanies As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents _labelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _gridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _deleteTaskMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _addTaskMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _separator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _gridColumn45 As DevExpress.XtraGrid.Columns.GridColumn

    Private _loadMode As LoadMode

    Private Shared _weakReferences As New List(Of WeakReference)()

    Public Sub New(Optional ByVal e As LoadMode = LoadMode.Primary)
        TrackWeakReference(Me)
        ' This call is required by the designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        _loadMode = e
        Me.Text = GetFormText(Formcagir.Hak_Beklemeler)
        Me._dateEdit1.EditValue = DateAdd(DateInterval.Month, -1, oran)
        Me._dateEdit2.EditValue = oran

        For Each keyValuePair As KeyValuePair(Of String, String) In AuthCredentials.GetFirmalar
            Dim item As New DevExpress.XtraEditors.Controls.CheckedListBoxItem
            item.Description = keyValuePair.Value
            item.Tag = keyValuePair.Key
            If keyValuePair.Key = AuthCredentials.SicilNo Then
                item.CheckState = CheckState.Checked
            End If
            Me._checkedCompanies.Properties.Items.Add(item)
        Next

        PopulateTaskGrid()
    End Sub

    Private Enum Formcagir
        Hak_Beklemeler
    End Enum

    Private Shared ReadOnly Property oran As Date
        Get
            Throw New NotSupportedException("DashboardForm.oran: the date the list's range is counted from is not part of the program's source.")
        End Get
    End Property

    Private Shared Function GetFormText(ByVal form As Formcagir) As String
        Throw New NotSupportedException("DashboardForm.GetFormText: the title of each screen is not part of the program's source.")
    End Function

    Private Shared ReadOnly Property AuthCredentials As ExportContext.SessionCredentials
        Get
            Return ExportContext.AuthCredentials
        End Get
    End Property

    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Shared Sub TrackWeakReference(ByVal value As Object)
        SyncLock _weakReferences
            If _weakReferences.Count = _weakReferences.Capacity Then
                Dim index As Integer = 0
                Dim lastIndex As Integer = _weakReferences.Count - 1
                For i As Integer = 0 To lastIndex
                    Dim reference As WeakReference = _weakReferences(i)
                    If reference.IsAlive Then
                        If i <> index Then
                            _weakReferences(index) = _weakReferences(i)
                        End If
                        index += 1
                    End If
                Next
                _weakReferences.RemoveRange(index, _weakReferences.Count - index)
                _weakReferences.Capacity = _weakReferences.Count
            End If
            _weakReferences.Add(New WeakReference(value))
        End SyncLock
    End Sub

    'XtraForm overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
