Partial Public NotInheritable Class DataGridForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents MainGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ActionButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuItemEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DockingManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents MainDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SecondaryGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents SecondaryGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SecondaryButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MenuItemRefresh As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents gridControl1, ResultGrid, DetailLookUp As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridView1, gridView2, gridView3, gridView4, ResultView, SummaryResultView, LookupGridView, NameTextBox As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents mainPanel As DevExpress.XtraEditors.GroupControl
    Friend WithEvents sidePanel, ListPanel, HeaderPanel, DetailPanel, OptionsPanel As Control
    Friend WithEvents commandItem1, commandItem2, commandItem3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EditMenuItem As ToolStripMenuItem
    Friend WithEvents TitleEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

    Private Sub InitializeComponent()
        _components = New System.ComponentModel.Container()
        _dockManager = New DevExpress.XtraBars.Docking.DockManager(_components)
        _dockPanel = New DevExpress.XtraBars.Docking.DockPanel()
        _dockPanelContainer = New DevExpress.XtraBars.Docking.ControlContainer()
        _groupControl = New DevExpress.XtraEditors.GroupControl()
        _gridControlPersonnel = New DevExpress.XtraGrid.GridControl()
        _gridViewPersonnel = New DevExpress.XtraGrid.Views.Grid.GridView()
        _departedGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        _authorGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        _authorHistoryGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        _gridControlSecondary = New DevExpress.XtraGrid.GridControl()
        _gridViewSecondary = New DevExpress.XtraGrid.Views.Grid.GridView()
        SummaryGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        _summaryGridControl = New DevExpress.XtraGrid.GridControl()
        _openUydsListButton = New DevExpress.XtraEditors.SimpleButton()
        _addNewPersonnelButton = New DevExpress.XtraEditors.SimpleButton()
        _refreshButton = New DevExpress.XtraEditors.SimpleButton()
        _printButton = New DevExpress.XtraEditors.SimpleButton()
        GridContextMenu = New ContextMenuStrip(_components)
        _personnelDetailMenuItem = New ToolStripMenuItem()
        _columnPropertiesMenuItem = New ToolStripMenuItem()
        _tablePropertiesMenuItem = New ToolStripMenuItem()
        _uydsMenuItem = New ToolStripMenuItem()
        MenuItemRefresh = New ToolStripMenuItem()
        TitleEditor = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        gridControl1 = _gridControlPersonnel
        gridView1 = _gridViewPersonnel
        MainGridView = _gridViewPersonnel
        LookupGridView = _gridViewPersonnel
        NameTextBox = _gridViewPersonnel
        gridView2 = _departedGridView
        gridView3 = _authorGridView
        gridView4 = _authorHistoryGridView
        ResultGrid = _gridControlSecondary
        ResultView = _gridViewSecondary
        SummaryResultView = SummaryGridView
        DetailLookUp = _summaryGridControl
        dockPanel1 = _dockPanel
        mainPanel = _groupControl
        sidePanel = _dockPanelContainer
        ListPanel = _gridControlPersonnel
        HeaderPanel = _groupControl
        DetailPanel = _summaryGridControl
        OptionsPanel = _printButton
        commandItem1 = _openUydsListButton
        commandItem2 = _addNewPersonnelButton
        commandItem3 = _refreshButton
        EditMenuItem = _personnelDetailMenuItem
        _dockManager.Form = Me
        _gridControlPersonnel.MainView = _gridViewPersonnel
        _gridControlPersonnel.Dock = DockStyle.Fill
        _gridControlSecondary.MainView = _gridViewSecondary
        _gridControlSecondary.Dock = DockStyle.Fill
        _summaryGridControl.Dock = DockStyle.Bottom
        _dockPanelContainer.Controls.AddRange(New Control() {_gridControlSecondary, _summaryGridControl, _printButton})
        _dockPanel.Controls.Add(_dockPanelContainer)
        _dockPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        _groupControl.Dock = DockStyle.Top
        _groupControl.Height = 40
        _openUydsListButton.SetBounds(8, 8, 100, 24)
        _addNewPersonnelButton.SetBounds(112, 8, 100, 24)
        _refreshButton.SetBounds(216, 8, 100, 24)
        _groupControl.Controls.AddRange(New Control() {_openUydsListButton, _addNewPersonnelButton, _refreshButton})
        GridContextMenu.Items.AddRange(New ToolStripItem() {_personnelDetailMenuItem, _columnPropertiesMenuItem, _tablePropertiesMenuItem, _uydsMenuItem, MenuItemRefresh})
        Controls.AddRange(New Control() {_gridControlPersonnel, _groupControl, _dockPanel})
        ClientSize = New Size(1000, 600)
        AddHandler Load, AddressOf HandleFormLoad
        AddHandler FormClosing, AddressOf HandleFormClosing
        AddHandler Resize, AddressOf AdjustLayout
        AddHandler Resize, AddressOf OnResizePanelHeight
        AddHandler _dockPanel.EndSizing, AddressOf OnDockPanelResized
        AddHandler _dockPanel.ClosedPanel, AddressOf OnDockPanelHeightChanged
        AddHandler _gridViewPersonnel.PopupMenuShowing, AddressOf OnPopupMenuShowing
        AddHandler _gridViewPersonnel.FocusedRowChanged, AddressOf OnFocusedRowChanged
        AddHandler _gridViewPersonnel.ValidateRow, AddressOf OnValidateRow
        AddHandler _gridViewPersonnel.DoubleClick, AddressOf OnNameChanged
        AddHandler _gridViewSecondary.DoubleClick, AddressOf OnGridRefresh
        AddHandler _personnelDetailMenuItem.Click, AddressOf OnOpenDetailsView
        AddHandler _columnPropertiesMenuItem.Click, AddressOf OpenDialog
        AddHandler _tablePropertiesMenuItem.Click, AddressOf OpenNewDialog
        AddHandler _uydsMenuItem.Click, AddressOf OnShowMessageBox
        AddHandler _openUydsListButton.Click, AddressOf OnShowStatusMessage
        AddHandler _addNewPersonnelButton.Click, AddressOf OnConfirmRefresh
        AddHandler _refreshButton.Click, AddressOf HandleRefresh
        AddHandler MenuItemRefresh.Click, AddressOf OnRefreshClicked
        AddHandler _printButton.Click, AddressOf ValidateInput
    End Sub
End Class
