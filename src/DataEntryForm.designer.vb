Partial Class DataEntryForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents FirstLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SecondLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ThirdLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FourthLabel2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents FifthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SixthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SeventhLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EighthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents NinthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TenthLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents EleventhLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LeftDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents PrimaryDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents LeftContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SecondaryDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents RightContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents FirstButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents OptionsGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ConfirmButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CancelButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DataGrid2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataGridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DataColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MemoField2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents MemoField3 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents AmountTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents EditorsPanel As FlowLayoutPanel
    Friend WithEvents dockPanel1, dockPanel2, dockPanel3, DetailPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents barItem1, barItem2, barItem3, barItem4, barItem5, PhotoInfoControl As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents viewControl, MainGridControl As DevExpress.XtraGrid.GridControl
    Friend WithEvents DocumentGridView, EntryGridView, detailControl, MainGridView, ScheduleGridView, SettingsView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents recordLookUpEdit, firstSearchLookUpEdit, secondSearchLookUpEdit, ValueEdit1, ValueEdit2, ValueEdit3 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents MemoField1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents TextField4, TextField5, BracketTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents NumericEdit1, TextField1, CategoryComboEdit, TextField6 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PhotoSlider As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents TextField2, TextField3, TotalEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ActiveCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DocumentDateEdit, editorPanel, ScheduleDateEdit, FromDateEdit, ToDateEdit As DevExpress.XtraEditors.DateEdit
    Friend PhotoPicture, PhotoEdit, PreviewPhotoEdit As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PropertyGrid, columnControl As DevExpress.XtraVerticalGrid.VGridControl

    Private Function RunImport(showAll As Boolean) As Boolean
        Throw New NotSupportedException("DataEntryForm.RunImport: the check that OnEditClick and OnFilterChanged run before the document editor is not part of the program's source.")
    End Function

    Private Sub InitializeComponent()
        _components = New System.ComponentModel.Container()
        _dockManager = New DevExpress.XtraBars.Docking.DockManager(_components)
        dockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        dockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        dockPanel3 = New DevExpress.XtraBars.Docking.DockPanel()
        _dockPanelContainer = New DevExpress.XtraBars.Docking.ControlContainer()
        _dockPanel4Container = New DevExpress.XtraBars.Docking.ControlContainer()
        _dockPanel3Container = New DevExpress.XtraBars.Docking.ControlContainer()
        _structureGridControl = New DevExpress.XtraGrid.GridControl()
        DetailGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        PropertyGrid = New DevExpress.XtraVerticalGrid.VGridControl()
        viewControl = New DevExpress.XtraGrid.GridControl()
        DocumentGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        MainGridControl = New DevExpress.XtraGrid.GridControl()
        EntryGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        recordLookUpEdit = New DevExpress.XtraEditors.SearchLookUpEdit()
        firstSearchLookUpEdit = New DevExpress.XtraEditors.SearchLookUpEdit()
        secondSearchLookUpEdit = New DevExpress.XtraEditors.SearchLookUpEdit()
        DocumentDateEdit = New DevExpress.XtraEditors.DateEdit()
        StartDateEdit = New DevExpress.XtraEditors.DateEdit()
        EndDateEdit = New DevExpress.XtraEditors.DateEdit()
        TextField1 = New DevExpress.XtraEditors.ComboBoxEdit()
        TextField2 = New DevExpress.XtraEditors.SpinEdit()
        TextField3 = New DevExpress.XtraEditors.SpinEdit()
        TextField4 = New DevExpress.XtraEditors.TextEdit()
        TextField5 = New DevExpress.XtraEditors.TextEdit()
        NumericEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        CategoryComboEdit = New DevExpress.XtraEditors.ComboBoxEdit()
        MemoField1 = New DevExpress.XtraEditors.MemoEdit()
        MemoField2 = New DevExpress.XtraEditors.MemoEdit()
        MemoField3 = New DevExpress.XtraEditors.MemoEdit()
        ActiveCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        TotalEdit = New DevExpress.XtraEditors.SpinEdit()
        AmountTextEdit = New DevExpress.XtraEditors.TextEdit()
        BracketTextEdit = New DevExpress.XtraEditors.TextEdit()
        PhotoSlider = New DevExpress.XtraEditors.Controls.ImageSlider()
        PhotoPicture = New DevExpress.XtraEditors.PictureEdit()
        PhotoInfoControl = New DevExpress.XtraEditors.SimpleButton()
        barItem1 = New DevExpress.XtraEditors.SimpleButton()
        barItem2 = New DevExpress.XtraEditors.SimpleButton()
        barItem3 = New DevExpress.XtraEditors.SimpleButton()
        barItem4 = New DevExpress.XtraEditors.SimpleButton()
        barItem5 = New DevExpress.XtraEditors.SimpleButton()
        RepositoryTextEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        RepositoryCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        RepositoryComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        RepositoryTextEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        RepositoryDateEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        EditorsPanel = New FlowLayoutPanel()
        SuspendLayout()
        _dockManager.Form = Me
        _structureGridControl.MainView = DetailGridView
        _structureGridControl.Dock = DockStyle.Fill
        _dockPanelContainer.Controls.Add(_structureGridControl)
        dockPanel1.Controls.Add(_dockPanelContainer)
        dockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        PropertyGrid.Dock = DockStyle.Fill
        _dockPanel4Container.Controls.Add(PropertyGrid)
        dockPanel2.Controls.Add(_dockPanel4Container)
        dockPanel2.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
        viewControl.MainView = DocumentGridView
        viewControl.Dock = DockStyle.Fill
        _dockPanel3Container.Controls.Add(viewControl)
        dockPanel3.Controls.Add(_dockPanel3Container)
        dockPanel3.Dock = DevExpress.XtraBars.Docking.DockingStyle.Bottom
        MainGridControl.MainView = EntryGridView
        TextField1.Properties.Buttons.Add(New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo))
        TextField1.Properties.Buttons.Add(New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis))
        NumericEdit1.Properties.Buttons.Add(New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo))
        NumericEdit1.Properties.Buttons.Add(New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis))
        CategoryComboEdit.Properties.Buttons.Add(New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo))
        CategoryComboEdit.Properties.Buttons.Add(New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Glyph) With {.Caption = ResourceStrings2.GetString2(369734)})
        MainGridControl.Size = New Size(400, 150)
        PhotoSlider.Size = New Size(300, 200)
        PhotoPicture.Size = New Size(150, 150)
        MemoField1.Size = New Size(300, 60)
        EditorsPanel.Dock = DockStyle.Fill
        EditorsPanel.AutoScroll = True
        EditorsPanel.Controls.AddRange(New Control() {recordLookUpEdit, firstSearchLookUpEdit, secondSearchLookUpEdit, DocumentDateEdit, StartDateEdit, EndDateEdit, TextField1, TextField2, TextField3, TextField4, TextField5, NumericEdit1, CategoryComboEdit, ActiveCheckEdit, TotalEdit, AmountTextEdit, BracketTextEdit, MemoField1, MemoField2, MemoField3, MainGridControl, PhotoSlider, PhotoPicture, PhotoInfoControl, barItem1, barItem2, barItem3, barItem4, barItem5})
        Controls.Add(EditorsPanel)
        Controls.AddRange(New Control() {dockPanel3, dockPanel2, dockPanel1})
        ClientSize = New Size(1000, 650)
        Me._dockPanel = dockPanel1
        Me.DetailPanel = dockPanel1
        Me._documentCreatePanel = dockPanel3
        Me._extraInfoPanel = dockPanel2
        Me._simpleButton1 = barItem3
        Me._deleteButton = barItem2
        Me._filesGridControl = viewControl
        Me._filesGridView = DocumentGridView
        Me._yibfLookUp = recordLookUpEdit
        Me.ValueEdit1 = recordLookUpEdit
        Me._additiveText = TextField4
        Me._weatherText = TextField5
        Me._sampleQuantityText = BracketTextEdit
        Me._sampleTypeCombo = NumericEdit1
        Me._concreteClassCombo = TextField1
        Me._manufactureplaceCombo = CategoryComboEdit
        Me.TextField6 = CategoryComboEdit
        Me._imageSlider = PhotoSlider
        Me.ImageGallery = PhotoSlider
        Me._labGridControl = MainGridControl
        Me._labGridView = EntryGridView
        Me.detailControl = EntryGridView
        Me.MainGridView = EntryGridView
        Me.ScheduleGridView = EntryGridView
        Me._labLookUp = firstSearchLookUpEdit
        Me.ValueEdit2 = firstSearchLookUpEdit
        Me._concreteCompanyLookUp = secondSearchLookUpEdit
        Me.ValueEdit3 = secondSearchLookUpEdit
        Me._temperatureSpin = TextField3
        Me._slumpSpin = TextField2
        Me._reportTaskCheck = ActiveCheckEdit
        Me._deletePhotoButton = PhotoInfoControl
        Me._addPhotoButton = barItem4
        Me._manufactureDateEdit = DocumentDateEdit
        Me.editorPanel = DocumentDateEdit
        Me.ScheduleDateEdit = DocumentDateEdit
        Me.FromDateEdit = StartDateEdit
        Me.ToDateEdit = EndDateEdit
        Me._photoPicture = PhotoPicture
        Me.PhotoEdit = PhotoPicture
        Me.PreviewPhotoEdit = PhotoPicture
        Me._levelSpin = TotalEdit
        Me._extraInfoVGrid = PropertyGrid
        Me.columnControl = PropertyGrid
        Me.SettingsView = DetailGridView
        Me._structureGridView = DetailGridView
        AddHandler Load, AddressOf LoadRecord
        AddHandler Load, AddressOf OnFormLoad
        AddHandler FormClosing, AddressOf OnFormClosing
        AddHandler PhotoInfoControl.Click, AddressOf OnPhotoBrowseClick
        AddHandler PhotoSlider.Click, AddressOf OnPhotoSliderClick
        AddHandler EntryGridView.ValidateRow, AddressOf OnRowValidating
        AddHandler CategoryComboEdit.ButtonPressed, AddressOf OnRowButtonPressed
        AddHandler DocumentGridView.DoubleClick, AddressOf OnEditClick
        AddHandler DocumentDateEdit.EditValueChanged, AddressOf UpdateSchedule
        AddHandler AmountTextEdit.EditValueChanged, AddressOf CalculateBracket
        AddHandler PropertyGrid.ValidatingEditor, AddressOf HandleValidateEditor
        AddHandler TextField1.ButtonClick, AddressOf HandleShowSettingsDialog
        AddHandler NumericEdit1.ButtonClick, AddressOf HandleShowSimpleDialog
        AddHandler _structureGridControl.Click, AddressOf HandleRefreshRequested
        AddHandler DetailGridView.FocusedRowChanged, AddressOf HandleFocusedRowChanged
        ResumeLayout(False)
    End Sub
End Class
