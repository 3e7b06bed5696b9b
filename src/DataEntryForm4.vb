' Sets up a DevExpress form for browsing and entering data through several grids, combo boxes,
' dock panels and a context menu. The constructor builds the designer controls, fills the period
' drop-down with month-and-year labels computed from the current date, and sets the starting
' selections. It then uses ExportContext.IsAllowed to decide whether one grid can be edited and
' whether the reset button is enabled. Dispose releases the designer component container before
' handing off to the base form.
Imports DevExpress.XtraEditors.Controls
Imports HtmlAgilityPack
Imports DevExpress.XtraRichEdit.Import.Html
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports HtmlAgilityPack.HtmlEntity
Imports DevExpress.DataAccess.Native.Web
Imports System.Data.OleDb
Imports System.Math
Imports Microsoft.Win32
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraTab
Imports DevExpress.XtraRichEdit.Fields.Expression


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class DataEntryForm4
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
        ListComboBox.SelectedIndex = EmbeddedData.ReadInt32(94464)
        ' The start, end and step all come from EmbeddedData, and i is the offset passed to both
        ' DateAdd calls. If the step does not move from the start toward the end, the loop body
        ' never runs and the period list stays empty.
        For i As Integer = EmbeddedData.ReadInt32(94468) To EmbeddedData.ReadInt32(94484) Step EmbeddedData.ReadInt32(94480)
            ' The month and the year are taken from two separate DateAdd calls, which may use
            ' different intervals, so each label pairs the month from one shifted date with the
            ' year from the other.
            Dim ayTarihi As Date = DateAdd(CType(EmbeddedData.ReadInt32(94472), DateInterval), i, Now)
            ' CStr on the month gives no zero padding, so month 3 becomes "3" rather than "03",
            ' and labels for different months can have different lengths.
            Dim ay As String = CStr(ayTarihi.Month)
            Dim ayrac As String = ResourceStrings2.GetString2(187037)
            Dim yilTarihi As Date = DateAdd(CType(EmbeddedData.ReadInt32(94476), DateInterval), i, Now)
            ' Items are appended in loop order, so their order in the list matches the order of i.
            PeriodComboBox.Properties.Items.Add(ay & ayrac & CStr(yilTarihi.Year))
        Next
        ' This must come after the loop, because the items it selects from exist only once the
        ' loop has added them.
        PeriodComboBox.SelectedIndex = EmbeddedData.ReadInt32(94488)
        ' IsAllowed is evaluated once, at construction, so the grid keeps this editable state
        ' until code changes it again.
        GridViewImalatlar.OptionsBehavior.Editable = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(94492), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(94496), ExportContext.IconKind))
        ' The reset button is gated by the same IsAllowed check, using its own pair of kinds read
        ' from EmbeddedData.
        ResetProgressButton.Enabled = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(94500), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(94504), ExportContext.IconKind))
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container may be Nothing, so the null check guards against that. Managed components
        ' are released only when disposing is True, not during finalization.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base form is disposed on every call, whatever the value of disposing, so its own
        ' cleanup always runs.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents on these control fields lets methods declared with Handles clauses bind to their
    ''' events. The fields must stay in place for the designer and for those handlers.
    ''' </summary>
    Friend WithEvents PrintButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ListComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanel2 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GridControlAna As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAna As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumnSorun As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnIlerlemeYok As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnFoto As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PeriodComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControlYdsSorunlar As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewYdsSorunlar As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn79 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn80 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn81 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControlImalatlar As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewImalatlar As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn107 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn63 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEditImalatlar As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GridColumn64 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ResetProgressButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ShowPhotoCheckBox As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents NewProductionMenuItem As ToolStripMenuItem
    Friend WithEvents NewControlMenuItem As ToolStripMenuItem
End Class
