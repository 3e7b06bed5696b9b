' A DevExpress dialog form that is built from a record id and an optional second id and fills its
' three search lookups during construction. One lookup gets a table queried on the main
' connection, one gets a table from IslemKalemTable, and SearchLookUpYibf is filled through a
' helper and then given grid settings. InitializeComponent runs first so the controls exist before
' any data source is assigned. Dispose releases the component container before base disposal.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class EntryDialog
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in this partial class bind to these controls' events.
    ''' </summary>
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtFirma As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TxtTarih As DevExpress.XtraEditors.DateEdit
    Friend WithEvents TxtFaturaNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents ComboIslem As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtTutar As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CmdKaydet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdKapat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtAciklama As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtIslemKalem As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SearchLookUpYibf As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents CmdYeniFirma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdYeniislemkalemi As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Both ids are set once in the constructor, and nothing shown here changes them afterward.
    ''' </summary>
    Dim _recordId As Integer
    Dim _yibfId As Integer ' Boş olabilir

    ''' <summary>
    ''' An omitted second argument arrives as 0, because Nothing for an Integer is its default
    ''' value, so code reading _yibfId cannot tell a passed 0 from no argument.
    ''' </summary>
    Sub New(recordId As Integer, Optional yibfId As Integer = Nothing)
        InitializeComponent()
        ' The ids are stored before any lookup is filled, so nothing in construction depends on
        ' their values.
        _recordId = recordId
        _yibfId = yibfId
        ' The table is kept in a local variable and then bound to TxtFirma below, so the form
        ' keeps it only through that binding.
        Dim FirmaList As DataTable = AppStartup.QueryTable(TUM_SATISALACAKTAKI_CARILER, CommandKind.DbConnection.Main, "")
        Dim IslemKalem As DataTable = IslemKalemTable(TUM_ISLEM_KALEMLERI)
        ' SearchLookUpYibf is filled through FillSearchLookupWith rather than by setting
        ' DataSource directly, unlike the other two lookups.
        FillSearchLookupWith(SearchLookUpYibf, UserTanimliYibf)
        TxtFirma.Properties.DataSource = FirmaList
        TxtIslemKalem.Properties.DataSource = IslemKalem
        ' Grid settings are applied after the lookup is filled, so they act on the already bound
        ' data.
        PageScraper.ApplyGridSettings(SearchLookUpYibf, 0)
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when disposing is True, so a finalizer call skips
        ' them, while the base Dispose runs in both cases.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
End Class
