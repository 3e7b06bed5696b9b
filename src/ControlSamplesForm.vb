Partial Public NotInheritable Class ControlSamplesForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each control's Name property holds a different name from its field (this one is
    ''' "PanelControl1"). Any lookup by name string must use those Name values.
    ''' </summary>
    Friend WithEvents InfoGroupControl As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Layout later moves this box with SetBounds(114, 5, 200, 20). The same instance is also
    ''' stored in NameTextEdit and NumberTextBox, so a change through any of the three fields
    ''' affects this one editor.
    ''' </summary>
    Friend WithEvents IpNameTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents IpNameLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ExamSettingsGroupControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TermDefinitionsGroupControl As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' Also stored as dataGrid.
    ''' </summary>
    Friend WithEvents ExamSettingsGridControl As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' Also stored as DetailGridView and mainGridView. Its PopupMenuShowing event goes to
    ''' OnPopupMenuShowing and its ValidateRow event goes to OnValidateRow.
    ''' </summary>
    Friend WithEvents ExamSettingsGridView As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' Caption and FieldName come from the same string-table entry. AllowEdit is False, so users
    ''' cannot edit this column.
    ''' </summary>
    Friend WithEvents TermNameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TermClassesColumn As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' In-place editor for the SINIFLAR column, registered in the grid's RepositoryItems.
    ''' </summary>
    Friend WithEvents ClassesMemoEdit As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    ''' <summary>
    ''' Sits inside TermDefinitionsGroupControl, so it shows only when that group is visible.
    ''' </summary>
    Friend WithEvents PhoneNumberLabel As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' This editor and the next four are stored as sectionItem1 to sectionItem5 in this order, and
    ''' TermDefinitionsGroupControl is stored as sectionItem6. Their Visible values are read from
    ''' EmbeddedData during setup.
    ''' </summary>
    Friend WithEvents WinterBreakStartDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents HolidaysComboBoxEdit As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents HolidayCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents PhoneNumberTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents OtherTextEdit As DevExpress.XtraEditors.TextEdit
    ''' <summary>
    ''' Also stored as SelectionEdit and selectorEdit. EditValue starts as "".
    ''' </summary>
    Friend WithEvents HolidayLessonsRadioGroup As DevExpress.XtraEditors.RadioGroup
    ''' <summary>
    ''' Sits inside SchoolSystemGroupControl, not the exam settings group.
    ''' </summary>
    Friend WithEvents HolidayCountLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SchoolSystemGroupControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents KysLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WebServiceLabel As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' Click runs OnSaveClick.
    ''' </summary>
    Friend WithEvents GeneralSettingsButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RefreshButton As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Created with _components, so it is disposed along with that container.
    ''' </summary>
    Friend WithEvents ListsContextMenu As System.Windows.Forms.ContextMenuStrip
    ''' <summary>
    ''' Click runs OnCloseClick. A second item, DeleteRecordMenuItem, is added to the same menu
    ''' after layout, and its Click runs OnDeleteClick.
    ''' </summary>
    Friend WithEvents CloseToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' If InitializeComponent fails, it reports the error and rethrows, so construction stops. Load
    ''' runs only after the form is shown, and by then both fields are set.
    ''' </summary>
    Public Sub New(ByVal recordId As Integer, ByVal title As String)
        InitializeComponent()
        _recordId = recordId
        _recordTitle = title
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = Nothing
        Try
            Me._components = New System.ComponentModel.Container()
            resources = New System.ComponentModel.ComponentResourceManager(GetType(ControlSamplesForm))
            Me.InfoGroupControl = New DevExpress.XtraEditors.GroupControl()
            Me.IpNameTextEdit = New DevExpress.XtraEditors.TextEdit()
            Me.IpNameLabel = New DevExpress.XtraEditors.LabelControl()
            Me.ExamSettingsGroupControl = New DevExpress.XtraEditors.GroupControl()
            Me.TermDefinitionsGroupControl = New DevExpress.XtraEditors.GroupControl()
            Me.ExamSettingsGridControl = New DevExpress.XtraGrid.GridControl()
            Me.ExamSettingsGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
            Me.TermNameColumn = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.TermClassesColumn = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.ClassesMemoEdit = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
            Me.PhoneNumberLabel = New DevExpress.XtraEditors.LabelControl()
            Me.WinterBreakStartDateEdit = New DevExpress.XtraEditors.DateEdit()
            Me.HolidaysComboBoxEdit = New DevExpress.XtraEditors.ComboBoxEdit()
            Me.HolidayCheckEdit = New DevExpress.XtraEditors.CheckEdit()
            Me.PhoneNumberTextEdit = New DevExpress.XtraEditors.TextEdit()
            Me.OtherTextEdit = New DevExpress.XtraEditors.TextEdit()
            Me.HolidayLessonsRadioGroup = New DevExpress.XtraEditors.RadioGroup()
            Me.HolidayCountLabel = New DevExpress.XtraEditors.LabelControl()
            Me.SchoolSystemGroupControl = New DevExpress.XtraEditors.GroupControl()
            Me.KysLabel = New DevExpress.XtraEditors.LabelControl()
            Me.WebServiceLabel = New DevExpress.XtraEditors.LabelControl()
            Me.GeneralSettingsButton = New DevExpress.XtraEditors.SimpleButton()
            Me.RefreshButton = New DevExpress.XtraEditors.SimpleButton()
            Me.ListsContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
            Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            CType(Me.InfoGroupControl, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.InfoGroupControl.SuspendLayout()
            CType(Me.IpNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.ExamSettingsGroupControl, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.ExamSettingsGroupControl.SuspendLayout()
            CType(Me.TermDefinitionsGroupControl, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.TermDefinitionsGroupControl.SuspendLayout()
            CType(Me.ExamSettingsGridControl, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.ExamSettingsGridView, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.ClassesMemoEdit, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.WinterBreakStartDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.WinterBreakStartDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.HolidaysComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.HolidayCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.PhoneNumberTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.OtherTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.HolidayLessonsRadioGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.SchoolSystemGroupControl, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SchoolSystemGroupControl.SuspendLayout()
            Me.ListsContextMenu.SuspendLayout()
            Me.SuspendLayout()
            '
            'PanelControl1
            '
            Me.InfoGroupControl.Appearance.Font = New System.Drawing.Font(StringTable.GetString2(25292), EmbeddedData.ReadSingle(11408), CType(EmbeddedData.ReadInt32(11412), System.Drawing.FontStyle))
            Me.InfoGroupControl.Appearance.Options.UseFont = EmbeddedData.ReadInt32(11416) <> 0
            Me.InfoGroupControl.AppearanceCaption.Font = New System.Drawing.Font(StringTable.GetString2(25292), EmbeddedData.ReadSingle(11420), CType(EmbeddedData.ReadInt32(11424), System.Drawing.FontStyle))
            Me.InfoGroupControl.AppearanceCaption.Options.UseFont = EmbeddedData.ReadInt32(11428) <> 0
            Me.InfoGroupControl.Controls.Add(Me.IpNameTextEdit)
            Me.InfoGroupControl.Controls.Add(Me.IpNameLabel)
            Me.InfoGroupControl.Location = New System.Drawing.Point(396, 85)
            Me.InfoGroupControl.Name = "PanelControl1"
            Me.InfoGroupControl.Size = New System.Drawing.Size(645, 30)
            Me.InfoGroupControl.TabIndex = 250
            Me.InfoGroupControl.Text = "BİLGİ"
            '
            'TextEdit5
            '
            Me.IpNameTextEdit.Location = New System.Drawing.Point(114, 34)
            Me.IpNameTextEdit.Name = "TextEdit5"
            Me.IpNameTextEdit.Properties.MaxLength = EmbeddedData.ReadInt32(11460)
            Me.IpNameTextEdit.Size = New System.Drawing.Size(1, 20)
            Me.IpNameTextEdit.TabIndex = 83
            '
            'LabelControl37
            '
            Me.IpNameLabel.Appearance.Font = New System.Drawing.Font(StringTable.GetString2(25292), EmbeddedData.ReadSingle(11476), CType(EmbeddedData.ReadInt32(11480), System.Drawing.FontStyle))
            Me.IpNameLabel.Appearance.Options.UseFont = EmbeddedData.ReadInt32(11484) <> 0
            Me.IpNameLabel.Location = New System.Drawing.Point(8, 8)
            Me.IpNameLabel.Name = "LabelControl37"
            Me.IpNameLabel.Size = New System.Drawing.Size(26, 13)
            Me.IpNameLabel.TabIndex = 80
            Me.IpNameLabel.Text = "İP Adı"
            '
            'GroupControl21
            '
            Me.ExamSettingsGroupControl.AppearanceCaption.Font = New System.Drawing.Font(StringTable.GetString2(25292), EmbeddedData.ReadSingle(11508), CType(EmbeddedData.ReadInt32(11512), System.Drawing.FontStyle))
            Me.ExamSettingsGroupControl.AppearanceCaption.Options.UseFont = EmbeddedData.ReadInt32(11516) <> 0
            Me.ExamSettingsGroupControl.Controls.Add(Me.TermDefinitionsGroupControl)
            Me.ExamSettingsGroupControl.Controls.Add(Me.WinterBreakStartDateEdit)
            Me.ExamSettingsGroupControl.Controls.Add(Me.HolidaysComboBoxEdit)
            Me.ExamSettingsGroupControl.Controls.Add(Me.HolidayCheckEdit)
            Me.ExamSettingsGroupControl.Controls.Add(Me.PhoneNumberTextEdit)
            Me.ExamSettingsGroupControl.Controls.Add(Me.OtherTextEdit)
            Me.ExamSettingsGroupControl.Controls.Add(Me.HolidayLessonsRadioGroup)
            Me.ExamSettingsGroupControl.Location = New System.Drawing.Point(396, 115)
            Me.ExamSettingsGroupControl.Name = "GroupControl21"
            Me.ExamSettingsGroupControl.Size = New System.Drawing.Size(645, 373)
            Me.ExamSettingsGroupControl.TabIndex = 251
            Me.ExamSettingsGroupControl.Text = "ORTAK SINAV AYARLARI"
            '
            'GroupControl22
            '
            Me.TermDefinitionsGroupControl.Controls.Add(Me.ExamSettingsGridControl)
            Me.TermDefinitionsGroupControl.Controls.Add(Me.PhoneNumberLabel)
            Me.TermDefinitionsGroupControl.Location = New System.Drawing.Point(2, 21)
            Me.TermDefinitionsGroupControl.Name = "GroupControl22"
            Me.TermDefinitionsGroupControl.Size = New System.Drawing.Size(641, 350)
            Me.TermDefinitionsGroupControl.TabIndex = 36
            Me.TermDefinitionsGroupControl.Text = "DÖNEM TANIMLAMALARI"
            Me.TermDefinitionsGroupControl.Visible = EmbeddedData.ReadInt32(11560) <> 0
            '
            'GridControlSinavAyarlari
            '
            Me.ExamSettingsGridControl.Location = New System.Drawing.Point(2, 21)
            Me.ExamSettingsGridControl.MainView = Me.ExamSettingsGridView
            Me.ExamSettingsGridControl.Name = "GridControlSinavAyarlari"
            Me.ExamSettingsGridControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ClassesMemoEdit})
            Me.ExamSettingsGridControl.Size = New System.Drawing.Size(637, 327)
            Me.ExamSettingsGridControl.TabIndex = 35
            Me.ExamSettingsGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ExamSettingsGridView})
            '
            'ViewSinavAyarlari
            '
            Me.ExamSettingsGridView.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(EmbeddedData.ReadInt32(11600), EmbeddedData.ReadInt32(11604), EmbeddedData.ReadInt32(11608))
            Me.ExamSettingsGridView.Appearance.FocusedRow.Options.UseBackColor = EmbeddedData.ReadInt32(11612) <> 0
            Me.ExamSettingsGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.TermNameColumn, Me.TermClassesColumn})
            Me.ExamSettingsGridView.GridControl = Me.ExamSettingsGridControl
            Me.ExamSettingsGridView.Name = "ViewSinavAyarlari"
            Me.ExamSettingsGridView.NewItemRowText = StringTable.GetString2(25843)
            Me.ExamSettingsGridView.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.Bottom
            Me.ExamSettingsGridView.OptionsView.ShowGroupPanel = False
            '
            'ColumnSinavAdi
            '
            Me.TermNameColumn.Caption = StringTable.GetString2(20649)
            Me.TermNameColumn.FieldName = StringTable.GetString2(20649)
            Me.TermNameColumn.Name = "ColumnSinavAdi"
            Me.TermNameColumn.OptionsColumn.AllowEdit = False
            Me.TermNameColumn.OptionsColumn.AllowFocus = EmbeddedData.ReadInt32(11640) <> 0
            Me.TermNameColumn.OptionsColumn.ReadOnly = EmbeddedData.ReadInt32(11644) <> 0
            '
            'ColumnSiniflar
            '
            Me.TermClassesColumn.Caption = "DÖNEM SINIFLARI"
            Me.TermClassesColumn.ColumnEdit = Me.ClassesMemoEdit
            Me.TermClassesColumn.FieldName = "SINIFLAR"
            Me.TermClassesColumn.Name = "ColumnSiniflar"
            Me.TermClassesColumn.Visible = EmbeddedData.ReadInt32(11648) <> 0
            Me.TermClassesColumn.VisibleIndex = 1
            Me.TermClassesColumn.Width = 476
            '
            'ClassesMemoEdit
            '
            Me.ClassesMemoEdit.AutoHeight = EmbeddedData.ReadInt32(11660) <> 0
            Me.ClassesMemoEdit.MaxLength = EmbeddedData.ReadInt32(11664)
            Me.ClassesMemoEdit.Name = StringTable.GetString2(25956)
            '
            'LabelControl3
            '
            Me.PhoneNumberLabel.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(11668) <> 0
            Me.PhoneNumberLabel.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(11672), DevExpress.Utils.WordWrap)
            Me.PhoneNumberLabel.AutoSizeMode = CType(EmbeddedData.ReadInt32(11676), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.PhoneNumberLabel.Location = New System.Drawing.Point(10, 104)
            Me.PhoneNumberLabel.Name = "LabelControl3"
            Me.PhoneNumberLabel.Size = New System.Drawing.Size(134, 13)
            Me.PhoneNumberLabel.TabIndex = 115
            Me.PhoneNumberLabel.Text = "Okul Amirliği Telefon Numarası"
            '
            'DateEditKisTatilBaslangic
            '
            Me.WinterBreakStartDateEdit.EditValue = Nothing
            Me.WinterBreakStartDateEdit.Location = New System.Drawing.Point(147, 23)
            Me.WinterBreakStartDateEdit.Name = "DateEditKisTatilBaslangic"
            Me.WinterBreakStartDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
            Me.WinterBreakStartDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(11728), DevExpress.XtraEditors.Controls.ButtonPredefines))})
            Me.WinterBreakStartDateEdit.Size = New System.Drawing.Size(100, 20)
            Me.WinterBreakStartDateEdit.TabIndex = 48
            Me.WinterBreakStartDateEdit.Visible = EmbeddedData.ReadInt32(11744) <> 0
            '
            'LookupEditResmiTatilGunleri
            '
            Me.HolidaysComboBoxEdit.Location = New System.Drawing.Point(147, 46)
            Me.HolidaysComboBoxEdit.Name = "LookupEditResmiTatilGunleri"
            Me.HolidaysComboBoxEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
            Me.HolidaysComboBoxEdit.Properties.Items.AddRange(New Object() {StringTable.GetString2(56706), StringTable.GetString2(56725), StringTable.GetString2(56744)})
            Me.HolidaysComboBoxEdit.Size = New System.Drawing.Size(100, 20)
            Me.HolidaysComboBoxEdit.TabIndex = 102
            Me.HolidaysComboBoxEdit.Visible = EmbeddedData.ReadInt32(11796) <> 0
            '
            'CheckedListBoxControl1
            '
            Me.HolidayCheckEdit.Location = New System.Drawing.Point(266, 11)
            Me.HolidayCheckEdit.Name = "CheckedListBoxControl1"
            Me.HolidayCheckEdit.Properties.Caption = ""
            Me.HolidayCheckEdit.Size = New System.Drawing.Size(106, 55)
            Me.HolidayCheckEdit.TabIndex = 106
            Me.HolidayCheckEdit.Visible = EmbeddedData.ReadInt32(11820) <> 0
            '
            'MemoEdit8
            '
            Me.PhoneNumberTextEdit.Location = New System.Drawing.Point(147, 100)
            Me.PhoneNumberTextEdit.Name = "MemoEdit8"
            Me.PhoneNumberTextEdit.Properties.Mask.EditMask = "(999)000 0000"
            Me.PhoneNumberTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Simple
            Me.PhoneNumberTextEdit.Size = New System.Drawing.Size(204, 20)
            Me.PhoneNumberTextEdit.TabIndex = 112
            Me.PhoneNumberTextEdit.Visible = EmbeddedData.ReadInt32(11848) <> 0
            '
            'MemoEdit9
            '
            Me.OtherTextEdit.Location = New System.Drawing.Point(147, 77)
            Me.OtherTextEdit.Name = "MemoEdit9"
            Me.OtherTextEdit.Size = New System.Drawing.Size(204, 20)
            Me.OtherTextEdit.TabIndex = 114
            Me.OtherTextEdit.Visible = EmbeddedData.ReadInt32(11872) <> 0
            '
            'RadioGroupResmiTatilGunlerindeDersBitir
            '
            Me.HolidayLessonsRadioGroup.EditValue = ""
            Me.HolidayLessonsRadioGroup.Location = New System.Drawing.Point(147, 124)
            Me.HolidayLessonsRadioGroup.Name = "RadioGroupResmiTatilGunlerindeDersBitir"
            Me.HolidayLessonsRadioGroup.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
            Me.HolidayLessonsRadioGroup.Properties.Appearance.Options.UseBackColor = EmbeddedData.ReadInt32(11884) <> 0
            Me.HolidayLessonsRadioGroup.Properties.BorderStyle = CType(EmbeddedData.ReadInt32(11888), DevExpress.XtraEditors.Controls.BorderStyles)
            Me.HolidayLessonsRadioGroup.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(StringTable.GetString2(55472), "Diğer Tatillerde Ders Yapılır."), New DevExpress.XtraEditors.Controls.RadioGroupItem(StringTable.GetString2(56891), "Diğer Tatillerde Ders Yapılmaz."), New DevExpress.XtraEditors.Controls.RadioGroupItem(StringTable.GetString2(56921), "Diğer Tatillerde Öğretmen Görevlendirmesi Yapılır."), New DevExpress.XtraEditors.Controls.RadioGroupItem(StringTable.GetString2(56953), "Diğer Tatillerde Öğretmen Görevlendirmesi Yapılmaz."), New DevExpress.XtraEditors.Controls.RadioGroupItem(StringTable.GetString2(56985), StringTable.GetString2(56988))})
            Me.HolidayLessonsRadioGroup.Size = New System.Drawing.Size(423, 195)
            Me.HolidayLessonsRadioGroup.TabIndex = 119
            '
            'LabelControl2
            '
            Me.HolidayCountLabel.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(11928) <> 0
            Me.HolidayCountLabel.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(11932), DevExpress.Utils.VertAlignment)
            Me.HolidayCountLabel.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(11936), DevExpress.Utils.WordWrap)
            Me.HolidayCountLabel.AutoSizeMode = CType(EmbeddedData.ReadInt32(11940), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.HolidayCountLabel.Location = New System.Drawing.Point(4, 272)
            Me.HolidayCountLabel.Name = "LabelControl2"
            Me.HolidayCountLabel.Size = New System.Drawing.Size(245, 26)
            Me.HolidayCountLabel.TabIndex = 120
            Me.HolidayCountLabel.Text = "TATİL DÖNEMLERİ VE RESMİ TATİL GÜNLERİNİ EĞİTİM-ÖĞRETİM GÜNÜNE SAY" & _
    ""
            '
            'GroupControl8
            '
            Me.SchoolSystemGroupControl.AppearanceCaption.Font = New System.Drawing.Font(StringTable.GetString2(25292), EmbeddedData.ReadSingle(11964), CType(EmbeddedData.ReadInt32(11968), System.Drawing.FontStyle))
            Me.SchoolSystemGroupControl.AppearanceCaption.Options.UseFont = EmbeddedData.ReadInt32(11972) <> 0
            Me.SchoolSystemGroupControl.Controls.Add(Me.KysLabel)
            Me.SchoolSystemGroupControl.Controls.Add(Me.WebServiceLabel)
            Me.SchoolSystemGroupControl.Controls.Add(Me.HolidayCountLabel)
            Me.SchoolSystemGroupControl.Dock = System.Windows.Forms.DockStyle.None
            Me.SchoolSystemGroupControl.Location = New System.Drawing.Point(396, 488)
            Me.SchoolSystemGroupControl.Name = "GroupControl8"
            Me.SchoolSystemGroupControl.Size = New System.Drawing.Size(645, 97)
            Me.SchoolSystemGroupControl.TabIndex = 254
            Me.SchoolSystemGroupControl.Text = "E-OKUL SİSTEMİ"
            '
            'LabelControl39
            '
            Me.KysLabel.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(12000) <> 0
            Me.KysLabel.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(12004), DevExpress.Utils.VertAlignment)
            Me.KysLabel.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(12008), DevExpress.Utils.WordWrap)
            Me.KysLabel.AutoSizeMode = CType(EmbeddedData.ReadInt32(12012), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.KysLabel.Location = New System.Drawing.Point(5, 22)
            Me.KysLabel.Name = "LabelControl39"
            Me.KysLabel.Size = New System.Drawing.Size(19, 13)
            Me.KysLabel.TabIndex = 115
            Me.KysLabel.Text = resources.GetString(StringTable.GetString2(57358))
            '
            'LabelControl40
            '
            Me.WebServiceLabel.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(12036) <> 0
            Me.WebServiceLabel.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(12040), DevExpress.Utils.VertAlignment)
            Me.WebServiceLabel.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(12044), DevExpress.Utils.WordWrap)
            Me.WebServiceLabel.AutoSizeMode = CType(EmbeddedData.ReadInt32(12048), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.WebServiceLabel.Location = New System.Drawing.Point(5, 49)
            Me.WebServiceLabel.Name = "LabelControl40"
            Me.WebServiceLabel.Size = New System.Drawing.Size(53, 13)
            Me.WebServiceLabel.TabIndex = 113
            Me.WebServiceLabel.Text = resources.GetString(StringTable.GetString2(29209))
            '
            'SimpleButton42
            '
            Me.GeneralSettingsButton.Location = New System.Drawing.Point(511, 18)
            Me.GeneralSettingsButton.Name = "SimpleButton42"
            Me.GeneralSettingsButton.Size = New System.Drawing.Size(123, 29)
            Me.GeneralSettingsButton.TabIndex = 112
            Me.GeneralSettingsButton.Text = "GENEL AYARLAR"
            '
            'SimpleButton41
            '
            Me.RefreshButton.Location = New System.Drawing.Point(511, 53)
            Me.RefreshButton.Name = "SimpleButton41"
            Me.RefreshButton.Size = New System.Drawing.Size(123, 23)
            Me.RefreshButton.TabIndex = 114
            Me.RefreshButton.Text = "YENİLE"
            '
            'cMS_Listeler
            '
            Me.ListsContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CloseToolStripMenuItem})
            Me.ListsContextMenu.Name = "cMS_Listeler"
            Me.ListsContextMenu.Size = New System.Drawing.Size(112, 26)
            '
            'KapatToolStripMenuItem
            '
            Me.CloseToolStripMenuItem.Image = AppResources.cancel_32x32
            Me.CloseToolStripMenuItem.Name = "KapatToolStripMenuItem"
            Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(111, 22)
            Me.CloseToolStripMenuItem.Text = "Kapat"
            '
            'SistemAyarlariForm
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(EmbeddedData.ReadInt32(12148), EmbeddedData.ReadInt32(12152))
            Me.Controls.Add(Me.RefreshButton)
            Me.Controls.Add(Me.GeneralSettingsButton)
            Me.Controls.Add(Me.SchoolSystemGroupControl)
            Me.Controls.Add(Me.ExamSettingsGroupControl)
            Me.Controls.Add(Me.InfoGroupControl)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
            Me.Name = "Sistem Ayarları"
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.Text = StringTable.GetString2(22295)
            CType(Me.InfoGroupControl, System.ComponentModel.ISupportInitialize).EndInit()
            Me.InfoGroupControl.ResumeLayout(False)
            Me.InfoGroupControl.PerformLayout()
            CType(Me.IpNameTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.ExamSettingsGroupControl, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ExamSettingsGroupControl.ResumeLayout(False)
            CType(Me.TermDefinitionsGroupControl, System.ComponentModel.ISupportInitialize).EndInit()
            Me.TermDefinitionsGroupControl.ResumeLayout(False)
            CType(Me.ExamSettingsGridControl, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.ExamSettingsGridView, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.ClassesMemoEdit, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.WinterBreakStartDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.WinterBreakStartDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.HolidaysComboBoxEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.HolidayCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.PhoneNumberTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.OtherTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.HolidayLessonsRadioGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.SchoolSystemGroupControl, System.ComponentModel.ISupportInitialize).EndInit()
            Me.SchoolSystemGroupControl.ResumeLayout(False)
            Me.ListsContextMenu.ResumeLayout(False)
            Me.ResumeLayout(False)
            Me.DeleteRecordMenuItem = New System.Windows.Forms.ToolStripMenuItem()
            Me.DeleteRecordMenuItem.Name = "DeleteRecordMenuItem"
            Me.DeleteRecordMenuItem.Text = "Sil"
            Me.ListsContextMenu.Items.Add(Me.DeleteRecordMenuItem)
            Me.IpNameTextEdit.SetBounds(114, 5, 200, 20)
            Me.NameTextEdit = Me.IpNameTextEdit
            Me.NumberTextBox = Me.IpNameTextEdit
            Me.SelectionEdit = Me.HolidayLessonsRadioGroup
            Me.selectorEdit = Me.HolidayLessonsRadioGroup
            Me.ValueEdit = Me.WinterBreakStartDateEdit
            Me.DetailGridView = Me.ExamSettingsGridView
            Me.mainGridView = Me.ExamSettingsGridView
            Me.dataGrid = Me.ExamSettingsGridControl
            Me.gridPopupMenu = Me.ListsContextMenu
            Me.sectionItem1 = Me.WinterBreakStartDateEdit
            Me.sectionItem2 = Me.HolidaysComboBoxEdit
            Me.sectionItem3 = Me.HolidayCheckEdit
            Me.sectionItem4 = Me.PhoneNumberTextEdit
            Me.sectionItem5 = Me.OtherTextEdit
            Me.sectionItem6 = Me.TermDefinitionsGroupControl
            AddHandler Me.Load, AddressOf Me.OnFormLoad
            AddHandler Me.GeneralSettingsButton.Click, AddressOf Me.OnSaveClick
            AddHandler Me.RefreshButton.Click, AddressOf Me.OnRefreshClick
            AddHandler Me.ExamSettingsGridView.PopupMenuShowing, AddressOf Me.OnPopupMenuShowing
            AddHandler Me.ExamSettingsGridView.ValidateRow, AddressOf Me.OnValidateRow
            AddHandler Me.CloseToolStripMenuItem.Click, AddressOf Me.OnCloseClick
            AddHandler Me.DeleteRecordMenuItem.Click, AddressOf Me.OnDeleteClick

        Catch ex As Exception
            ExceptionReporter.HandleFormError(ex, Me, resources)
            Throw
        End Try
    End Sub
End Class
