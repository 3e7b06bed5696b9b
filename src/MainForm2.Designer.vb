<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class MainForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If _components IsNot Nothing Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents _gridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents _gridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _listButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _dockManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents _dockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents _dockPanelContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents _sendSelectedButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _printListButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _selectAllButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _webBrowser As System.Windows.Forms.WebBrowser
    Friend WithEvents _infoLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _logMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents _memoEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents _showBrowserButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _showPageCodeButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _checkEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents _contextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents _sendToMinistryMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents _loginButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _buttonEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents _autoHideContainer As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents _splashManager As DevExpress.XtraSplashScreen.SplashScreenManager
    Friend WithEvents _menuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _cancelSendMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Column1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _pictureEditRepository As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents Column13 As DevExpress.XtraGrid.Columns.GridColumn

    Public SelectedChoice As ExportContext.Choice = CType(EmbeddedData.ReadInt32(134832), ExportContext.Choice)
    Public CurrentMode As ExportContext.Mode
    Public Session As ExportContext.ButtonBar
    Public CurrentRecord As ExportContext.ImportOutcome = Nothing
    Public ShowWarnings As Boolean = EmbeddedData.ReadInt32(134836) <> 0
End Class
