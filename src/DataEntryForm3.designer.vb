<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class DataEntryForm3
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents _saveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _mainTabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents PARMAKPASIF As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents _transferTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents _titleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MainGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _mainGridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _mainGridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _cancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _toolsTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents _label5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _transferDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents _label4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _transactionHistoryCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents _updateDataButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _ydsHistoryCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents _itemTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents _transactionTypeCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents _itemGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents _itemGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _label8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _itemColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _itemColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _itemColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _itemTextEdit As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _itemColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _contextMenu As ContextMenuStrip
    Friend WithEvents DeleteMenu As ContextMenuStrip
    Friend WithEvents _deleteRecordMenuItem As ToolStripMenuItem
    Friend WithEvents _companyTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents _companyGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents _companyGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _companyColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _companyColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _companyTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _companyTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents _label10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _companyColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _companyColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _optionsCheckedList As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents _firmDefinitionTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents _updateMobileLabButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _group1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _mobileLabGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents _mobileLabGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _mobileLabColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _label12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _group2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _mobileConcreteGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents _mobileConcreteGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _mobileConcreteColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _updateMobileConcreteButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _label14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _sharedFolderButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _ydsActivationButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _mobileTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents _group5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _group6 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _group4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _group3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents _mobilePasswordEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents CompanyPasswordEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _deleteMobileInfoButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _changeMobilePasswordButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _label2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _mobileUserNameEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFirmaKodu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _mobileUsersGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents grdIsyeri As DevExpress.XtraGrid.GridControl
    Friend WithEvents _mobileUsersGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grdView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _getMobileUsersButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _updateMobileButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _mobilePeriodSpin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _mobileYdsPhotoCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents _mobileNoteSharingCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents _mobileHeaderCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents _label17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _mobileColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _mobileColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _mobileColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _mobileColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _mobileColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _mobileColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _permissionColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _mobilePermissionCombo As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents _addMobileUserButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _mobileFirmPermissionCombo As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents lueIsyeri As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents _label20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _mobileFirmUserEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCariKodu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents _checkTask As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents _sharedFolderEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents FilePathEdit As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents _behaviorManager As DevExpress.Utils.Behaviors.BehaviorManager
    Friend WithEvents _userDefinedTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents _userDefinedGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents _userDefinedGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _userColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _userColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _userColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _userColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _userColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _rolesCombo As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit
    Friend WithEvents _userColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _transferMenuCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents _addNewListButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _sqlTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents _simpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _restoreBackupButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _sqlMaintenanceButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _createBackupButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _deleteBackupSpin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _restoreBackupSpin As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents _label22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _sqlFolderLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _sqlVersionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _openFileDialog As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents MainGridView As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents _backupGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents ReportGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents _backupGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RecordView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _backupContextMenu As ContextMenuStrip
    Friend WithEvents OtherMenu As ContextMenuStrip
    Friend WithEvents _restoreBackupMenuItem As ToolStripMenuItem
    Friend WithEvents _backupColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _backupColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _backupColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _backupColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _backupColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _backupColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _backupColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _backupColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _multiCompanyShortcutButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents _label24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _ycsCompleteUpdateDateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _label26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _personnelCheckDateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents _siteCheckDateLabel As DevExpress.XtraEditors.LabelControl

    Private _currentMode As ActionChoice

    Friend WithEvents PARMAKTIF, PARPASIF, GeneralTabPage, ListTabPage, StatusTabPage, LookupTabPage, ReportTabPage As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ActionButton1, ActionButton2, ActionButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CloseOptions, ReportPanel, UserPanel1, UserPanel2, UserPanel3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents BandedGridView1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents CellGridView, DetailGridView, FirstGridView, SecondGridView, UserGridView, GridViewRecords, SelectionView, OtherGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DetailGridControl, ListGridControl, LookupGridControl, PendingGridControl, CompletedGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents CheckEditOption1, CheckEditOption2, CheckEditOption3, CheckEditOption4, CheckEditOption5, NumberField1, NumberField2, NumberField3, NumberField4, NumberField5, PARMAKDRKODU, PARSFLLTLS, barStaticItem1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents CheckedList1, CheckedListBoxSelection As DevExpress.XtraEditors.CheckedListBoxControl
    Friend WithEvents DateEditStart, DateEditEnd, DateEditRecord, FirstDateEdit, SecondDateEdit, DateField1, DateField2, DateField3, DateField4 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents SummaryLabel, StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents KeyEditor, MainSplitContainer, PARDGEN, RadioGroupMode As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents TextEditCode, TextEditCompany, TextEditDescription, TextEditKey, txtFirmaAdi, TextField1, TextField2, TextField3, RoleField, UserField1, UserField2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LookupEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit

    Private Sub AddToPage(page As DevExpress.XtraTab.XtraTabPage, ParamArray items As Control())
        Dim panel As New FlowLayoutPanel With {.Dock = DockStyle.Fill, .AutoScroll = True}
        panel.Controls.AddRange(items)
        page.Controls.Add(panel)
    End Sub

    Private Function NewGrid(view As DevExpress.XtraGrid.Views.Grid.GridView) As DevExpress.XtraGrid.GridControl
        Dim grid As New DevExpress.XtraGrid.GridControl With {.MainView = view, .Size = New Size(460, 200)}
        Return grid
    End Function

    Private Sub InitializeComponent()
        _components = New System.ComponentModel.Container()
        PARMAKPASIF = New DevExpress.XtraTab.XtraTabControl()
        PARMAKTIF = New DevExpress.XtraTab.XtraTabPage()
        PARPASIF = New DevExpress.XtraTab.XtraTabPage()
        GeneralTabPage = New DevExpress.XtraTab.XtraTabPage()
        ListTabPage = New DevExpress.XtraTab.XtraTabPage()
        StatusTabPage = New DevExpress.XtraTab.XtraTabPage()
        LookupTabPage = New DevExpress.XtraTab.XtraTabPage()
        ReportTabPage = New DevExpress.XtraTab.XtraTabPage()
        _mobileTabPage = New DevExpress.XtraTab.XtraTabPage()
        ActionButton1 = New DevExpress.XtraEditors.SimpleButton()
        ActionButton2 = New DevExpress.XtraEditors.SimpleButton()
        ActionButton3 = New DevExpress.XtraEditors.SimpleButton()
        _saveButton = New DevExpress.XtraEditors.SimpleButton()
        _cancelButton = New DevExpress.XtraEditors.SimpleButton()
        _updateMobileLabButton = New DevExpress.XtraEditors.SimpleButton()
        _updateMobileConcreteButton = New DevExpress.XtraEditors.SimpleButton()
        _sharedFolderButton = New DevExpress.XtraEditors.SimpleButton()
        _ydsActivationButton = New DevExpress.XtraEditors.SimpleButton()
        _changeMobilePasswordButton = New DevExpress.XtraEditors.SimpleButton()
        _addMobileUserButton = New DevExpress.XtraEditors.SimpleButton()
        _deleteMobileInfoButton = New DevExpress.XtraEditors.SimpleButton()
        _updateMobileButton = New DevExpress.XtraEditors.SimpleButton()
        _getMobileUsersButton = New DevExpress.XtraEditors.SimpleButton()
        _multiCompanyShortcutButton = New DevExpress.XtraEditors.SimpleButton()
        _updateDataButton = New DevExpress.XtraEditors.SimpleButton()
        _addNewListButton = New DevExpress.XtraEditors.SimpleButton()
        _createBackupButton = New DevExpress.XtraEditors.SimpleButton()
        _sqlMaintenanceButton = New DevExpress.XtraEditors.SimpleButton()
        _restoreBackupButton = New DevExpress.XtraEditors.SimpleButton()
        _simpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        CloseOptions = New DevExpress.XtraEditors.PanelControl()
        ReportPanel = New DevExpress.XtraEditors.PanelControl()
        UserPanel1 = New DevExpress.XtraEditors.PanelControl()
        UserPanel2 = New DevExpress.XtraEditors.PanelControl()
        UserPanel3 = New DevExpress.XtraEditors.PanelControl()
        BandedGridView1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        DetailGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        FirstGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        SecondGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        MainView = New DevExpress.XtraGrid.Views.Grid.GridView()
        GridViewRecords = MainView
        CellGridView = MainView
        SelectionView = New DevExpress.XtraGrid.Views.Grid.GridView()
        RecordView = New DevExpress.XtraGrid.Views.Grid.GridView()
        OtherGridView = RecordView
        grdView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        UserGridView = grdView1
        MainGrid = NewGrid(MainView)
        DetailGridControl = NewGrid(DetailGridView)
        ReportGrid = NewGrid(RecordView)
        grdIsyeri = NewGrid(grdView1)
        ListGridControl = NewGrid(BandedGridView1)
        LookupGridControl = NewGrid(SelectionView)
        GridControl1 = NewGrid(FirstGridView)
        GridControl2 = NewGrid(SecondGridView)
        PendingGridControl = GridControl1
        CompletedGridControl = GridControl2
        CheckEditOption1 = New DevExpress.XtraEditors.CheckEdit()
        CheckEditOption2 = New DevExpress.XtraEditors.CheckEdit()
        CheckEditOption3 = New DevExpress.XtraEditors.CheckEdit()
        CheckEditOption4 = New DevExpress.XtraEditors.CheckEdit()
        CheckEditOption5 = New DevExpress.XtraEditors.CheckEdit()
        NumberField1 = New DevExpress.XtraEditors.CheckEdit()
        NumberField2 = New DevExpress.XtraEditors.CheckEdit()
        NumberField3 = New DevExpress.XtraEditors.CheckEdit()
        NumberField4 = New DevExpress.XtraEditors.CheckEdit()
        NumberField5 = New DevExpress.XtraEditors.CheckEdit()
        PARMAKDRKODU = New DevExpress.XtraEditors.CheckEdit()
        PARSFLLTLS = New DevExpress.XtraEditors.CheckEdit()
        barStaticItem1 = New DevExpress.XtraEditors.CheckEdit()
        CheckedList1 = New DevExpress.XtraEditors.CheckedListBoxControl()
        CheckedListBoxSelection = CheckedList1
        DateEditStart = New DevExpress.XtraEditors.DateEdit()
        DateEditEnd = New DevExpress.XtraEditors.DateEdit()
        DateEditRecord = New DevExpress.XtraEditors.DateEdit()
        FirstDateEdit = New DevExpress.XtraEditors.DateEdit()
        SecondDateEdit = New DevExpress.XtraEditors.DateEdit()
        DateField1 = New DevExpress.XtraEditors.DateEdit()
        DateField2 = New DevExpress.XtraEditors.DateEdit()
        DateField3 = New DevExpress.XtraEditors.DateEdit()
        DateField4 = New DevExpress.XtraEditors.DateEdit()
        SummaryLabel = New DevExpress.XtraEditors.LabelControl()
        StatusLabel = New DevExpress.XtraEditors.LabelControl()
        KeyEditor = New DevExpress.XtraEditors.RadioGroup()
        MainSplitContainer = New DevExpress.XtraEditors.RadioGroup()
        PARDGEN = New DevExpress.XtraEditors.RadioGroup()
        RadioGroupMode = New DevExpress.XtraEditors.RadioGroup()
        TextEditCode = New DevExpress.XtraEditors.TextEdit()
        TextEditCompany = New DevExpress.XtraEditors.TextEdit()
        TextEditDescription = New DevExpress.XtraEditors.TextEdit()
        TextEditKey = New DevExpress.XtraEditors.TextEdit()
        txtFirmaAdi = New DevExpress.XtraEditors.TextEdit()
        txtFirmaKodu = New DevExpress.XtraEditors.TextEdit()
        txtCariKodu = New DevExpress.XtraEditors.TextEdit()
        TextField1 = New DevExpress.XtraEditors.TextEdit()
        TextField2 = New DevExpress.XtraEditors.TextEdit()
        TextField3 = New DevExpress.XtraEditors.TextEdit()
        RoleField = New DevExpress.XtraEditors.TextEdit()
        UserField1 = New DevExpress.XtraEditors.TextEdit()
        UserField2 = New DevExpress.XtraEditors.TextEdit()
        CompanyPasswordEdit = New DevExpress.XtraEditors.TextEdit()
        FilePathEdit = New DevExpress.XtraEditors.ButtonEdit()
        lueIsyeri = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        LookupEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckedComboBoxEdit()
        LookupGridControl.RepositoryItems.Add(LookupEdit)
        MainGridView = New DevExpress.XtraEditors.XtraOpenFileDialog()
        DeleteMenu = New ContextMenuStrip(_components)
        OtherMenu = New ContextMenuStrip(_components)
        _deleteRecordMenuItem = New ToolStripMenuItem()
        _restoreBackupMenuItem = New ToolStripMenuItem()
        DeleteMenu.Items.Add(_deleteRecordMenuItem)
        OtherMenu.Items.Add(_restoreBackupMenuItem)
        FirstGridView.Name = "FirstGridView"
        SecondGridView.Name = "SecondGridView"
        UserGridView.Name = "UserGridView"
        RecordView.Name = "RecordView"
        PARMAKPASIF.Dock = DockStyle.Fill
        PARMAKPASIF.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {PARMAKTIF, PARPASIF, GeneralTabPage, ListTabPage, StatusTabPage, LookupTabPage, ReportTabPage, _mobileTabPage})
        AddToPage(PARMAKTIF, TextEditCompany, TextEditKey, TextEditCode, TextEditDescription, DateEditRecord, DateEditStart, DateEditEnd, RadioGroupMode, CheckEditOption1, CheckEditOption2, CheckEditOption3, CheckEditOption4, CheckEditOption5, _saveButton, _cancelButton)
        AddToPage(PARPASIF, TextField1, TextField2, TextField3, NumberField1, NumberField2, NumberField3, NumberField4, NumberField5, CheckedList1, PARMAKDRKODU, PARSFLLTLS, barStaticItem1, PARDGEN, MainSplitContainer, UserPanel1, UserPanel2, UserPanel3, UserField1, UserField2, RoleField, CloseOptions, ActionButton1, ActionButton2, ActionButton3, MainGrid, FilePathEdit, _sharedFolderButton, _ydsActivationButton, _multiCompanyShortcutButton, _updateDataButton, DateField1, DateField2, DateField3, DateField4)
        AddToPage(GeneralTabPage, KeyEditor, DetailGridControl)
        AddToPage(ListTabPage, ListGridControl)
        AddToPage(StatusTabPage, GridControl1, _updateMobileLabButton, GridControl2, _updateMobileConcreteButton)
        AddToPage(LookupTabPage, LookupGridControl, _addNewListButton)
        AddToPage(ReportTabPage, SummaryLabel, StatusLabel, FirstDateEdit, SecondDateEdit, ReportPanel, ReportGrid, _createBackupButton, _sqlMaintenanceButton, _restoreBackupButton, _simpleButton4)
        AddToPage(_mobileTabPage, CompanyPasswordEdit, _changeMobilePasswordButton, txtFirmaKodu, txtFirmaAdi, _deleteMobileInfoButton, txtCariKodu, lueIsyeri, _addMobileUserButton, grdIsyeri, _updateMobileButton, _getMobileUsersButton)
        Controls.Add(PARMAKPASIF)
        ClientSize = New Size(1000, 650)
        AddHandler Load, AddressOf OnFormLoad
        AddHandler _saveButton.Click, AddressOf ExportCheckedRecords
        AddHandler _cancelButton.Click, AddressOf ResetState
        _cancelButton.DialogResult = DialogResult.Cancel
        AddHandler _deleteRecordMenuItem.Click, AddressOf ConfirmAndApplyChanges
        AddHandler _restoreBackupMenuItem.Click, AddressOf OnValidateClick
        AddHandler FirstGridView.PopupMenuShowing, AddressOf OnGridPopupMenuShowing
        AddHandler SecondGridView.PopupMenuShowing, AddressOf OnGridPopupMenuShowing
        AddHandler UserGridView.PopupMenuShowing, AddressOf OnGridPopupMenuShowing
        AddHandler RecordView.PopupMenuShowing, AddressOf OnGridPopupMenuShowing
        AddHandler BandedGridView1.ValidateRow, AddressOf OnGridRowValidate
        AddHandler _updateMobileLabButton.Click, AddressOf OnExportClick2
        AddHandler _updateMobileConcreteButton.Click, AddressOf OnRefreshClick
        AddHandler _sharedFolderButton.Click, AddressOf OnOpenFileClick
        AddHandler _ydsActivationButton.Click, AddressOf OnShowSettingsClick
        AddHandler _changeMobilePasswordButton.Click, AddressOf OnChangePasswordClick
        AddHandler _addMobileUserButton.Click, AddressOf OnAddUserClick
        AddHandler grdView1.ValidateRow, AddressOf OnValidateRow2
        AddHandler _updateMobileButton.Click, AddressOf CheckAccessRights
        AddHandler _deleteMobileInfoButton.Click, AddressOf OnDeleteCompanySitesClick
        AddHandler _getMobileUsersButton.Click, AddressOf OnResetRequested
        AddHandler _multiCompanyShortcutButton.Click, AddressOf ShowConfirmation
        AddHandler _updateDataButton.Click, AddressOf OnCancelRequested
        AddHandler PARMAKPASIF.SelectedPageChanging, AddressOf OnTabPageChanging
        AddHandler KeyEditor.SelectedIndexChanged, AddressOf LoadDetailRows
        AddHandler DetailGridView.ValidateRow, AddressOf OnValidateRow
        AddHandler MainView.CellValueChanged, AddressOf OnCellValueChanged
        AddHandler SelectionView.DoubleClick, AddressOf OnOptionsClick
        AddHandler _addNewListButton.Click, AddressOf OnShowDialogClick
        AddHandler _createBackupButton.Click, AddressOf OnConfirmRunClick
        AddHandler _sqlMaintenanceButton.Click, AddressOf OnCheckStatusClick
        AddHandler _restoreBackupButton.Click, AddressOf OnExportClick
        AddHandler _simpleButton4.Click, AddressOf OnCheckAccessClick
        _mainTabControl = PARMAKPASIF
        _contextMenu = DeleteMenu
        _mobileLabGrid = GridControl1
        _mobileConcreteGrid = GridControl2
        _mobilePasswordEdit = CompanyPasswordEdit
        _mobileUserNameEdit = txtFirmaKodu
        _mobileUsersGrid = grdIsyeri
        _mobileUsersGridView = grdView1
        _mobileFirmPermissionCombo = lueIsyeri
        _mobileFirmUserEdit = txtCariKodu
        _sharedFolderEdit = FilePathEdit
        _openFileDialog = MainGridView
        _backupGridControl = ReportGrid
        _backupGridView = RecordView
        _backupContextMenu = OtherMenu
    End Sub
End Class
