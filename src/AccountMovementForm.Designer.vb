Partial Public NotInheritable Class AccountMovementForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(AccountMovementForm))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.colPoy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPoyKol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.HeaderGroup = New DevExpress.XtraEditors.GroupControl()
        Me.ApprovedCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.NewButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ShowButton = New DevExpress.XtraEditors.SimpleButton()
        Me.DateTimeFilterEdit = New DevExpress.XtraEditors.DateEdit()
        Me.DateFilterEdit = New DevExpress.XtraEditors.DateEdit()
        Me.TitleLabel = New DevExpress.XtraEditors.LabelControl()
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.EditMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.CancelMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MainDockManager = New DevExpress.XtraBars.Docking.DockManager(Me._components)
        Me.ListDockPanel = New DevExpress.XtraBars.Docking.DockPanel()
        Me.ListDockPanelContainer = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.MainGrid = New DevExpress.XtraGrid.GridControl()
        Me.MainGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colKodm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAlbi1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaiid = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTarik = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaiig = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCancel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTarika = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaiip = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PersonnelLookUpEdit = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.PersonnelLookUpView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPersonnelKodm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonnelAd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPersonnelKod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalesUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SalesUnitComboBox = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colKod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLoc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LocationLookUpEdit = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.LocationLookUpView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colLocationKodm = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationTyp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocationKod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKol = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecorder = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AddMemberButton = New DevExpress.XtraEditors.SimpleButton()
        Me.EditButton = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.HeaderGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeaderGroup.SuspendLayout()
        CType(Me.ApprovedCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateTimeFilterEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateTimeFilterEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateFilterEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateFilterEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridContextMenu.SuspendLayout()
        CType(Me.MainDockManager, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ListDockPanel.SuspendLayout()
        Me.ListDockPanelContainer.SuspendLayout()
        CType(Me.MainGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonnelLookUpEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonnelLookUpView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesUnitComboBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationLookUpEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LocationLookUpView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'colPoy
        '
        Me.colPoy.Caption = "poy"
        Me.colPoy.DisplayFormat.FormatString = "n0"
        Me.colPoy.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPoy.FieldName = "poy"
        Me.colPoy.Name = "colPoy"
        Me.colPoy.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "poy", "n0")})
        Me.colPoy.Visible = True
        Me.colPoy.VisibleIndex = 0
        Me.colPoy.Width = 60
        '
        'colPoyKol
        '
        Me.colPoyKol.Caption = "poykol"
        Me.colPoyKol.DisplayFormat.FormatString = "n0"
        Me.colPoyKol.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colPoyKol.FieldName = "poykol"
        Me.colPoyKol.Name = "colPoyKol"
        Me.colPoyKol.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "poykol", "n0")})
        Me.colPoyKol.Visible = True
        Me.colPoyKol.VisibleIndex = 0
        Me.colPoyKol.Width = 60
        '
        'HeaderGroup
        '
        Me.HeaderGroup.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HeaderGroup.Controls.Add(Me.ApprovedCheckEdit)
        Me.HeaderGroup.Controls.Add(Me.NewButton)
        Me.HeaderGroup.Controls.Add(Me.ShowButton)
        Me.HeaderGroup.Controls.Add(Me.DateTimeFilterEdit)
        Me.HeaderGroup.Controls.Add(Me.DateFilterEdit)
        Me.HeaderGroup.Controls.Add(Me.TitleLabel)
        Me.HeaderGroup.Controls.Add(Me.AddMemberButton)
        Me.HeaderGroup.Dock = System.Windows.Forms.DockStyle.Top
        Me.HeaderGroup.Location = New System.Drawing.Point(0, 0)
        Me.HeaderGroup.Name = "HeaderGroup"
        Me.HeaderGroup.Size = New System.Drawing.Size(765, 64)
        Me.HeaderGroup.TabIndex = 0
        Me.HeaderGroup.Text = "HeaderGroup"
        '
        'ApprovedCheckEdit
        '
        Me.ApprovedCheckEdit.Location = New System.Drawing.Point(489, 29)
        Me.ApprovedCheckEdit.Name = "ApprovedCheckEdit"
        Me.ApprovedCheckEdit.Properties.Caption = "تایید شده"
        Me.ApprovedCheckEdit.Size = New System.Drawing.Size(77, 19)
        Me.ApprovedCheckEdit.TabIndex = 17
        '
        'NewButton
        '
        Me.NewButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right),
                                                            System.Windows.Forms.AnchorStyles)
        Me.NewButton.ImageOptions.Image = CType(resources.GetObject("NewButton.ImageOptions.Image"), System.Drawing.Image)
        Me.NewButton.Location = New System.Drawing.Point(19, 29)
        Me.NewButton.Name = "NewButton"
        Me.NewButton.Size = New System.Drawing.Size(58, 26)
        Me.NewButton.TabIndex = 1
        Me.NewButton.Text = "جدید"
        '
        'ShowButton
        '
        Me.ShowButton.ImageOptions.Image = Global.App.Forms.My.Resources.Resources.refresh_16x16
        Me.ShowButton.Location = New System.Drawing.Point(107, 29)
        Me.ShowButton.Name = "ShowButton"
        Me.ShowButton.Size = New System.Drawing.Size(58, 26)
        Me.ShowButton.TabIndex = 3
        Me.ShowButton.Text = "نمایش"
        '
        'DateTimeFilterEdit
        '
        Me.DateTimeFilterEdit.EditValue = Nothing
        Me.DateTimeFilterEdit.Location = New System.Drawing.Point(175, 29)
        Me.DateTimeFilterEdit.Name = "DateTimeFilterEdit"
        Me.DateTimeFilterEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() _
            {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateTimeFilterEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() _
            {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateTimeFilterEdit.Size = New System.Drawing.Size(124, 20)
        Me.DateTimeFilterEdit.TabIndex = 10
        '
        'DateFilterEdit
        '
        Me.DateFilterEdit.EditValue = Nothing
        Me.DateFilterEdit.Location = New System.Drawing.Point(303, 29)
        Me.DateFilterEdit.Name = "DateFilterEdit"
        Me.DateFilterEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() _
            {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateFilterEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() _
            {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateFilterEdit.Size = New System.Drawing.Size(90, 20)
        Me.DateFilterEdit.TabIndex = 14
        '
        'TitleLabel
        '
        Me.TitleLabel.Location = New System.Drawing.Point(399, 5)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Size = New System.Drawing.Size(239, 21)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "-"
        '
        'GridContextMenu
        '
        Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() _
            {Me.EditMenuItem, Me.DeleteMenuItem, Me.MenuSeparator,
             Me.CancelMenuItem})
        Me.GridContextMenu.Name = "ContextMenuStrip1"
        Me.GridContextMenu.Size = New System.Drawing.Size(297, 163)
        '
        'EditMenuItem
        '
        Me.EditMenuItem.Name = "EditMenuItem"
        Me.EditMenuItem.Size = New System.Drawing.Size(296, 54)
        Me.EditMenuItem.Text = "ویرایش"
        '
        'DeleteMenuItem
        '
        Me.DeleteMenuItem.Name = "DeleteMenuItem"
        Me.DeleteMenuItem.Size = New System.Drawing.Size(296, 54)
        Me.DeleteMenuItem.Text = "حذف"
        '
        'MenuSeparator
        '
        Me.MenuSeparator.Name = "MenuSeparator"
        Me.MenuSeparator.Size = New System.Drawing.Size(293, 6)
        '
        'CancelMenuItem
        '
        Me.CancelMenuItem.Image = Global.App.Forms.My.Resources.Resources.cancel_32x32
        Me.CancelMenuItem.Name = "CancelMenuItem"
        Me.CancelMenuItem.Size = New System.Drawing.Size(296, 54)
        Me.CancelMenuItem.Text = "لغو"
        '
        'MainDockManager
        '
        Me.MainDockManager.Form = Me
        Me.MainDockManager.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.ListDockPanel})
        Me.MainDockManager.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl",
                                                                    "DevExpress.XtraBars.StandaloneBarDockControl",
                                                                    "System.Windows.Forms.StatusBar",
                                                                    "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip",
                                                                    "DevExpress.XtraBars.Ribbon.RibbonStatusBar",
                                                                    "DevExpress.XtraBars.Ribbon.RibbonControl",
                                                                    "DevExpress.XtraBars.Navigation.OfficeNavigationBar",
                                                                    "DevExpress.XtraBars.Navigation.TileNavPane",
                                                                    "DevExpress.XtraBars.TabFormControl",
                                                                    "DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl"})
        '
        'ListDockPanel
        '
        Me.ListDockPanel.Controls.Add(Me.ListDockPanelContainer)
        Me.ListDockPanel.Dock = DevExpress.XtraBars.Docking.DockingStyle.Fill
        Me.ListDockPanel.ID = New System.Guid("a5ac78d3-710a-4ab6-8729-6dfece542bea")
        Me.ListDockPanel.Location = New System.Drawing.Point(0, 64)
        Me.ListDockPanel.Name = "ListDockPanel"
        Me.ListDockPanel.OriginalSize = New System.Drawing.Size(200, 200)
        Me.ListDockPanel.Size = New System.Drawing.Size(765, 275)
        '
        'ListDockPanelContainer
        '
        Me.ListDockPanelContainer.Controls.Add(Me.MainGrid)
        Me.ListDockPanelContainer.Location = New System.Drawing.Point(0, 24)
        Me.ListDockPanelContainer.Name = "ListDockPanelContainer"
        Me.ListDockPanelContainer.Size = New System.Drawing.Size(765, 251)
        Me.ListDockPanelContainer.TabIndex = 0
        '
        'MainGrid
        '
        Me.MainGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainGrid.Location = New System.Drawing.Point(0, 0)
        Me.MainGrid.MainView = Me.MainGridView
        Me.MainGrid.Name = "MainGrid"
        Me.MainGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() _
            {Me.LocationLookUpEdit, Me.SalesUnitComboBox, Me.PersonnelLookUpEdit})
        Me.MainGrid.Size = New System.Drawing.Size(765, 251)
        Me.MainGrid.TabIndex = 0
        Me.MainGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() _
            {Me.MainGridView})
        '
        'MainGridView
        '
        Me.MainGridView.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(204, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(204, Byte), Integer))
        Me.MainGridView.Appearance.FocusedRow.Options.UseBackColor = True
        Me.MainGridView.ColumnPanelRowHeight = 30
        Me.MainGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() _
            {Me.colKodm, Me.colAlbi1, Me.colTaiid,
             Me.colTarik, Me.colTaiig, Me.colCancel,
             Me.colTarika, Me.colTaiip, Me.colSalesUnit,
             Me.colKod, Me.colLoc, Me.colKol, Me.colPoy,
             Me.colPoyKol, Me.colDescription, Me.colRecorder})
        GridFormatRule1.ApplyToRow = True
        GridFormatRule1.Column = Me.colPoy
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue1.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue1.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.ApplyToRow = True
        GridFormatRule2.Column = Me.colPoyKol
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleValue2.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleValue2.Appearance.Options.UseBackColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Equal
        FormatConditionRuleValue2.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        GridFormatRule2.Rule = FormatConditionRuleValue2
        Me.MainGridView.FormatRules.Add(GridFormatRule1)
        Me.MainGridView.FormatRules.Add(GridFormatRule2)
        Me.MainGridView.GridControl = Me.MainGrid
        Me.MainGridView.Name = "MainGridView"
        Me.MainGridView.NewItemRowText = "برای افزودن ردیف جدید کلیک کنید"
        Me.MainGridView.OptionsBehavior.Editable = False
        Me.MainGridView.OptionsBehavior.ReadOnly = True
        Me.MainGridView.OptionsLayout.LayoutVersion = "1"
        Me.MainGridView.OptionsSelection.MultiSelect = True
        Me.MainGridView.OptionsView.ShowFooter = True
        Me.MainGridView.OptionsView.ShowGroupPanel = False
        Me.MainGridView.OptionsView.ShowViewCaption = True
        Me.MainGridView.RowHeight = 25
        Me.MainGridView.ViewCaption = "لیست"
        Me.MainGridView.ViewCaptionHeight = 30
        '
        'colKodm
        '
        Me.colKodm.Caption = "kodm"
        Me.colKodm.FieldName = "kodm"
        Me.colKodm.Name = "colKodm"
        Me.colKodm.OptionsColumn.AllowEdit = False
        '
        'colAlbi1
        '
        Me.colAlbi1.Caption = "albi1"
        Me.colAlbi1.FieldName = "albi1"
        Me.colAlbi1.Name = "colAlbi1"
        Me.colAlbi1.Visible = True
        Me.colAlbi1.VisibleIndex = 2
        Me.colAlbi1.Width = 65
        '
        'colTaiid
        '
        Me.colTaiid.Caption = "تایید شده"
        Me.colTaiid.FieldName = "taiid"
        Me.colTaiid.Name = "colTaiid"
        Me.colTaiid.OptionsColumn.AllowEdit = False
        Me.colTaiid.OptionsColumn.ReadOnly = True
        Me.colTaiid.Visible = True
        Me.colTaiid.VisibleIndex = 3
        '
        'colTarik
        '
        Me.colTarik.Caption = "تاریخ ثبت"
        Me.colTarik.FieldName = "tarik"
        Me.colTarik.Name = "colTarik"
        Me.colTarik.OptionsColumn.AllowEdit = False
        Me.colTarik.OptionsColumn.ReadOnly = True
        Me.colTarik.Visible = True
        Me.colTarik.VisibleIndex = 4
        '
        'colTaiig
        '
        Me.colTaiig.Caption = "نامی"
        Me.colTaiig.FieldName = "taiig"
        Me.colTaiig.Name = "colTaiig"
        Me.colTaiig.OptionsColumn.AllowEdit = False
        Me.colTaiig.OptionsColumn.ReadOnly = True
        Me.colTaiig.Visible = True
        Me.colTaiig.VisibleIndex = 5
        '
        'colCancel
        '
        Me.colCancel.Caption = "درصورت تایید لغو شود"
        Me.colCancel.FieldName = "cancel"
        Me.colCancel.Name = "colCancel"
        Me.colCancel.OptionsColumn.AllowEdit = False
        Me.colCancel.Visible = True
        Me.colCancel.VisibleIndex = 6
        '
        'colTarika
        '
        Me.colTarika.Caption = "تاریخ تصویب"
        Me.colTarika.FieldName = "tarika"
        Me.colTarika.Name = "colTarika"
        Me.colTarika.OptionsColumn.AllowEdit = False
        Me.colTarika.OptionsColumn.ReadOnly = True
        Me.colTarika.Visible = True
        Me.colTarika.VisibleIndex = 7
        '
        'colTaiip
        '
        Me.colTaiip.Caption = "پرسنلی"
        Me.colTaiip.ColumnEdit = Me.PersonnelLookUpEdit
        Me.colTaiip.FieldName = "taiip"
        Me.colTaiip.Name = "colTaiip"
        Me.colTaiip.Visible = True
        Me.colTaiip.VisibleIndex = 8
        '
        'PersonnelLookUpEdit
        '
        Me.PersonnelLookUpEdit.AutoHeight = False
        Me.PersonnelLookUpEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() _
            {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.PersonnelLookUpEdit.DisplayMember = "ad"
        Me.PersonnelLookUpEdit.Name = "PersonnelLookUpEdit"
        Me.PersonnelLookUpEdit.NullText = ""
        Me.PersonnelLookUpEdit.PopupView = Me.PersonnelLookUpView
        Me.PersonnelLookUpEdit.ValueMember = "kodm"
        '
        'PersonnelLookUpView
        '
        Me.PersonnelLookUpView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() _
            {Me.colPersonnelKodm, Me.colPersonnelAd, Me.colPersonnelKod})
        Me.PersonnelLookUpView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.PersonnelLookUpView.Name = "PersonnelLookUpView"
        Me.PersonnelLookUpView.OptionsBehavior.Editable = False
        Me.PersonnelLookUpView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.PersonnelLookUpView.OptionsView.ShowGroupPanel = False
        '
        'colPersonnelKodm
        '
        Me.colPersonnelKodm.Caption = "kodm"
        Me.colPersonnelKodm.FieldName = "kodm"
        Me.colPersonnelKodm.Name = "colPersonnelKodm"
        '
        'colPersonnelAd
        '
        Me.colPersonnelAd.Caption = "ad"
        Me.colPersonnelAd.FieldName = "ad"
        Me.colPersonnelAd.Name = "colPersonnelAd"
        Me.colPersonnelAd.Visible = True
        Me.colPersonnelAd.VisibleIndex = 1
        '
        'colPersonnelKod
        '
        Me.colPersonnelKod.Caption = "کد"
        Me.colPersonnelKod.FieldName = "kod"
        Me.colPersonnelKod.Name = "colPersonnelKod"
        Me.colPersonnelKod.Visible = True
        Me.colPersonnelKod.VisibleIndex = 2
        '
        'colSalesUnit
        '
        Me.colSalesUnit.Caption = "واحد فروش"
        Me.colSalesUnit.ColumnEdit = Me.SalesUnitComboBox
        Me.colSalesUnit.FieldName = "typ"
        Me.colSalesUnit.Name = "colSalesUnit"
        Me.colSalesUnit.OptionsColumn.AllowEdit = False
        Me.colSalesUnit.Visible = True
        Me.colSalesUnit.VisibleIndex = 9
        Me.colSalesUnit.Width = 60
        '
        'SalesUnitComboBox
        '
        Me.SalesUnitComboBox.AutoHeight = False
        Me.SalesUnitComboBox.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() _
            {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SalesUnitComboBox.Items.AddRange(New Object() _
            {"poykol", "poy"})
        Me.SalesUnitComboBox.Name = "SalesUnitComboBox"
        Me.SalesUnitComboBox.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'colKod
        '
        Me.colKod.Caption = "کد"
        Me.colKod.FieldName = "kod"
        Me.colKod.Name = "colKod"
        Me.colKod.Visible = True
        Me.colKod.VisibleIndex = 10
        Me.colKod.Width = 51
        '
        'colLoc
        '
        Me.colLoc.Caption = "سترسی مشتری"
        Me.colLoc.ColumnEdit = Me.LocationLookUpEdit
        Me.colLoc.FieldName = "loc"
        Me.colLoc.Name = "colLoc"
        Me.colLoc.Visible = True
        Me.colLoc.VisibleIndex = 11
        Me.colLoc.Width = 69
        '
        'LocationLookUpEdit
        '
        Me.LocationLookUpEdit.AutoHeight = False
        Me.LocationLookUpEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() _
            {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.LocationLookUpEdit.Name = "LocationLookUpEdit"
        Me.LocationLookUpEdit.NullText = ""
        Me.LocationLookUpEdit.PopupView = Me.LocationLookUpView
        '
        'LocationLookUpView
        '
        Me.LocationLookUpView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() _
            {Me.colLocationKodm, Me.colLocationTyp, Me.colLocationKod})
        Me.LocationLookUpView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.LocationLookUpView.Name = "LocationLookUpView"
        Me.LocationLookUpView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.LocationLookUpView.OptionsView.ShowGroupPanel = False
        '
        'colLocationKodm
        '
        Me.colLocationKodm.Caption = "kodm"
        Me.colLocationKodm.FieldName = "kodm"
        Me.colLocationKodm.Name = "colLocationKodm"
        '
        'colLocationTyp
        '
        Me.colLocationTyp.Caption = "typ"
        Me.colLocationTyp.FieldName = "typ"
        Me.colLocationTyp.Name = "colLocationTyp"
        Me.colLocationTyp.Visible = True
        Me.colLocationTyp.VisibleIndex = 1
        '
        'colLocationKod
        '
        Me.colLocationKod.Caption = "کد"
        Me.colLocationKod.FieldName = "kod"
        Me.colLocationKod.Name = "colLocationKod"
        Me.colLocationKod.Visible = True
        Me.colLocationKod.VisibleIndex = 2
        '
        'colKol
        '
        Me.colKol.Caption = "کد"
        Me.colKol.FieldName = "kol"
        Me.colKol.Name = "colKol"
        Me.colKol.Visible = True
        Me.colKol.VisibleIndex = 12
        '
        'colDescription
        '
        Me.colDescription.Caption = "توضیحات"
        Me.colDescription.FieldName = "loc"
        Me.colDescription.Name = "colDescription"
        '
        'colRecorder
        '
        Me.colRecorder.Caption = "ثبت کننده"
        Me.colRecorder.FieldName = "thesab"
        Me.colRecorder.Name = "colRecorder"
        '
        'AddMemberButton
        '
        Me.AddMemberButton.ImageOptions.Image = Global.App.Forms.My.Resources.Resources.additem_16x16
        Me.AddMemberButton.Location = New System.Drawing.Point(572, 29)
        Me.AddMemberButton.Name = "AddMemberButton"
        Me.AddMemberButton.Size = New System.Drawing.Size(108, 22)
        Me.AddMemberButton.TabIndex = 2
        Me.AddMemberButton.Text = "تعریف عضو جدید"
        '
        'EditButton
        '
        Me.EditButton.ImageOptions.Image = Global.App.Forms.My.Resources.Resources.editname_16x161
        Me.EditButton.Location = New System.Drawing.Point(113, 371)
        Me.EditButton.Name = "EditButton"
        Me.EditButton.Size = New System.Drawing.Size(108, 22)
        Me.EditButton.TabIndex = 1
        Me.EditButton.Text = "ویرایش"
        '
        'AccountMovementForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(765, 339)
        Me.Controls.Add(Me.EditButton)
        Me.Controls.Add(Me.ListDockPanel)
        Me.Controls.Add(Me.HeaderGroup)
        Me.Name = "AccountMovementForm"
        Me.Text = "ابنیه و اراضی"
        CType(Me.HeaderGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.HeaderGroup.ResumeLayout(False)
        Me.HeaderGroup.PerformLayout()
        CType(Me.ApprovedCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateTimeFilterEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateTimeFilterEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateFilterEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateFilterEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridContextMenu.ResumeLayout(False)
        CType(Me.MainDockManager, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ListDockPanel.ResumeLayout(False)
        Me.ListDockPanelContainer.ResumeLayout(False)
        CType(Me.MainGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonnelLookUpEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonnelLookUpView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesUnitComboBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationLookUpEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LocationLookUpView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me._contextMenuStrip = Me.GridContextMenu
        Me._columnPropertiesMenuItem = Me.EditMenuItem
        Me._tablePropertiesMenuItem = Me.CancelMenuItem
        Me._groupControl = Me.HeaderGroup
        Me._printButton = Me.EditButton
        Me._listButton = Me.ShowButton
        Me._endDateEdit = Me.DateTimeFilterEdit
        Me._startDateEdit = Me.DateFilterEdit
        Me._labelControl = Me.TitleLabel
        Me._dockManager = Me.MainDockManager
        Me._dockPanel = Me.ListDockPanel
        Me._dockPanelContainer = Me.ListDockPanelContainer
        Me._currentAccountGrid = Me.MainGrid
        Me._currentAccountView = Me.MainGridView
        Me._extraColumn71 = Me.colKodm
        Me._dateColumn = Me.colAlbi1
        Me._extraColumn7 = Me.colTaiid
        Me._companyLookupRepository = Me.PersonnelLookUpEdit
        Me._defaultView = Me.PersonnelLookUpView
        Me._extraColumn5 = Me.colTarik
        Me._incomeExpenseRepository = Me.SalesUnitComboBox
        Me._descriptionColumn = Me.colTaiig
        Me._itemColumn = Me.colCancel
        Me._itemRepository = Me.LocationLookUpEdit
        Me._itemRepositoryView = Me.LocationLookUpView
        Me._extraColumn1 = Me.colTarika
        Me._extraColumn2 = Me.colTaiip
        Me._extraColumn3 = Me.colPersonnelKodm
        Me._extraColumn8 = Me.colPersonnelAd
        Me._incomeColumn = Me.colPersonnelKod
        Me._expenseColumn = Me.colSalesUnit
        Me._extraColumn4 = Me.colKod
        Me._extraColumn11 = Me.colLoc
        Me._extraColumn6 = Me.colLocationKodm
        Me._extraColumn9 = Me.colLocationTyp
        Me._extraColumn10 = Me.colLocationKod
        Me._newMovementButton = Me.NewButton
        Me._defineItemButton = Me.AddMemberButton
        Me._checkEdit = Me.ApprovedCheckEdit
        Me._extraColumn12 = Me.colKol
        Me._extraColumn13 = Me.colDescription
        Me._extraColumn14 = Me.colRecorder
        Me._extraColumn15 = Me.colPoyKol
        Me._extraColumn16 = Me.colPoy
        Me._deleteMenuSeparator = Me.MenuSeparator
        Me.StartDateEdit = Me.DateFilterEdit
        Me.EndDateEdit = Me.DateTimeFilterEdit
        Me.FilterCheckEdit = Me.ApprovedCheckEdit
        Me.GridControl1 = Me.MainGrid
        Me.GridControl2 = Me.PersonnelLookUpEdit
        Me.GridControl4 = Me.LocationLookUpEdit
        Me.GridPopupMenu = Me.GridContextMenu
        Me.islemHareketleriGridView = Me.MainGridView
        Me.GridView2 = Me.NewButton
        Me.GridView4 = Me.DeleteMenuItem
        Me.GridView5 = Me.AddMemberButton
        AddHandler Me.ShowButton.Click, AddressOf Me.OnRefreshRequested
        AddHandler Me.NewButton.Click, AddressOf Me.OnAddRecordClick
        AddHandler Me.AddMemberButton.Click, AddressOf Me.OnAddMemberClick
        AddHandler Me.DeleteMenuItem.Click, AddressOf Me.OnDeleteRecordClick
        AddHandler Me.MainGridView.PopupMenuShowing, AddressOf Me.OnGridPopupMenuShowing
        AddHandler Me.MainGridView.ValidateRow, AddressOf Me.OnValidateRecordRow
        AddHandler Me.Load, AddressOf Me.OnFormLoadConfigureGrid
        AddHandler Me.FormClosing, AddressOf Me.OnFormClosingSaveLayout

    End Sub

    Friend WithEvents HeaderGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents NewButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ShowButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EditMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DeleteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CancelMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MainDockManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents ListDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ListDockPanelContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents MainGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colKodm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAlbi1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaiid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTarik As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaiig As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCancel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTarika As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaiip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PersonnelLookUpEdit As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents PersonnelLookUpView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPersonnelKodm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonnelAd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPersonnelKod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSalesUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SalesUnitComboBox As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colKod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLoc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LocationLookUpEdit As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents LocationLookUpView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colLocationKodm As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocationTyp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocationKod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecorder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AddMemberButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EditButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colPoyKol As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPoy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateTimeFilterEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ApprovedCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DateFilterEdit As DevExpress.XtraEditors.DateEdit
End Class
