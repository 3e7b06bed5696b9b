Partial Public NotInheritable Class ReportForm
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim conditionExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = Nothing
        Dim conditionExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = Nothing
        Dim conditionExpression3 As DevExpress.XtraEditors.FormatConditionRuleExpression = Nothing
        Dim formatRule1 As DevExpress.XtraGrid.GridFormatRule = Nothing
        Dim formatRule2 As DevExpress.XtraGrid.GridFormatRule = Nothing
        Dim formatRule3 As DevExpress.XtraGrid.GridFormatRule = Nothing
        Dim detailLevelNode As DevExpress.XtraGrid.GridLevelNode = Nothing
        Dim gridColumns As DevExpress.XtraGrid.Columns.GridColumn()
        Dim levelNodes As DevExpress.XtraGrid.GridLevelNode()
        Dim controlLocation As System.Drawing.Point
        Dim repositoryItemArray As DevExpress.XtraEditors.Repository.RepositoryItem()
        Dim controlSize As System.Drawing.Size
        Dim viewArray As DevExpress.XtraGrid.Views.Base.BaseView()
        Dim editorButtons As DevExpress.XtraEditors.Controls.EditorButton()
        Dim comboItems As Object()
        Dim menuItems As System.Windows.Forms.ToolStripItem()
        Dim scaleDimensions As System.Drawing.SizeF
        Try
            _components = SlotHolder010.Create()
            detailLevelNode = GridLevelNodeFactory.Create()
            formatRule1 = GridFormatRuleFactory.Create()
            conditionExpression1 = SharedHolder1422.Create()
            formatRule2 = GridFormatRuleFactory.Create()
            conditionExpression2 = SharedHolder1422.Create()
            formatRule3 = GridFormatRuleFactory.Create()
            conditionExpression3 = SharedHolder1422.Create()
            DetailGridView = GridViewFactory.Create()
            DetailColumn1 = ScrollSteps.Create()
            DetailColumn2 = ScrollSteps.Create()
            DetailColumn3 = ScrollSteps.Create()
            DetailColumn3Editor = InstanceHolder143.Create()
            MainGridControl = GridControlFactory.Create()
            MainGridView = GridViewFactory.Create()
            MainColumn1 = ScrollSteps.Create()
            MainColumn2 = ScrollSteps.Create()
            MainColumn3 = ScrollSteps.Create()
            MainColumn4 = ScrollSteps.Create()
            MainColumn5 = ScrollSteps.Create()
            MainColumn6 = ScrollSteps.Create()
            MainColumn7 = ScrollSteps.Create()
            MainColumn8 = ScrollSteps.Create()
            MainColumn9 = ScrollSteps.Create()
            MainColumn10 = ScrollSteps.Create()
            MainColumn11 = ScrollSteps.Create()
            MainColumn12 = ScrollSteps.Create()
            MainColumn13 = ScrollSteps.Create()
            FilterGroupControl = SlotHolder036.Create()
            FilterCheckEdit = CheckEditDefaults.Create()
            StatusComboBoxEdit = SharedHolder68.Create()
            ExportExcelButton = SlotHolder084.Create()
            AddButton = SlotHolder084.Create()
            StartDateEdit = DefaultHolder12.Create()
            RefreshButton = SlotHolder084.Create()
            StartDateLabel = SharedInstanceHolder005.Create()
            EndDateLabel = SharedInstanceHolder005.Create()
            EndDateEdit = DefaultHolder12.Create()
            GridContextMenu = ContextMenuFactory.Create(_components)
            ContextMenuItem1 = Harbor.Create()
            ContextMenuItem2 = Harbor.Create()
            ContextMenuSeparator = SharedHolder124.Create()
            ContextMenuItem3 = Harbor.Create()
            ContextMenuItem4 = Harbor.Create()
            PhotoHolder079.Invoke(DetailGridView)
            PhotoHolder079.Invoke(DetailColumn3Editor)
            PhotoHolder079.Invoke(MainGridControl)
            PhotoHolder079.Invoke(MainGridView)
            PhotoHolder079.Invoke(FilterGroupControl)
            SharedInstanceHolder030.Invoke(FilterGroupControl)
            PhotoHolder079.Invoke(SingletonHolder07.Invoke(FilterCheckEdit))
            PhotoHolder079.Invoke(Gorse.Invoke(StatusComboBoxEdit))
            PhotoHolder079.Invoke(Rampart.Invoke(InstanceHolder105.Invoke(StartDateEdit)))
            PhotoHolder079.Invoke(InstanceHolder105.Invoke(StartDateEdit))
            PhotoHolder079.Invoke(Rampart.Invoke(InstanceHolder105.Invoke(EndDateEdit)))
            PhotoHolder079.Invoke(InstanceHolder105.Invoke(EndDateEdit))
            SharedInstanceHolder030.Invoke(GridContextMenu)
            SharedHolder1473.Invoke(Me)
            Tansy.Invoke(DetailGridView, EmbeddedData.ReadInt32(94544))
            Dim detailColumnCollection As DevExpress.XtraGrid.Columns.GridColumnCollection = ColumnCollectionGetter.Invoke(DetailGridView)
            gridColumns = GridColumnArrayFactory.CreateArray(EmbeddedData.ReadInt32(94548))
            gridColumns(EmbeddedData.ReadInt32(94552)) = DetailColumn1
            gridColumns(EmbeddedData.ReadInt32(94556)) = DetailColumn2
            gridColumns(EmbeddedData.ReadInt32(94560)) = DetailColumn3
            CopyCounters.Invoke(detailColumnCollection, gridColumns)
            InstanceHolder632.Invoke(DetailGridView, MainGridControl)
            TypeHolder100.Invoke(DetailGridView, StringTable.GetString(27249))
            CellValueBinder.Invoke(SlotHolder054.Invoke(DetailGridView), EmbeddedData.ReadInt32(94564) <> 0)
            TypeHolder46.Invoke(SharedHolder1112.GridOptionsViewGetterAlt(DetailGridView), EmbeddedData.ReadInt32(94568) <> 0)
            ColorHost.Invoke(SharedHolder1112.GridOptionsViewGetterAlt(DetailGridView), EmbeddedData.ReadInt32(94572) <> 0)
            SharedHolder093.Invoke(DetailGridView, EmbeddedData.ReadInt32(94576))
            InstanceHolder743.Invoke(LegendHost.Invoke(DetailColumn1), TypeHolder85.Create(EmbeddedData.ReadInt32(94580), EmbeddedData.ReadInt32(94584), EmbeddedData.ReadInt32(94588)))
            ImportHost.Invoke(EditorPropertyAccessor.Invoke(LegendHost.Invoke(DetailColumn1)), EmbeddedData.ReadInt32(94592) <> 0)
            Velvet.Invoke(DetailColumn1, StringTable.GetString(20593))
            RegionHost.Invoke(DetailColumn1, StringTable.GetString(20593))
            Outcrop.Invoke(DetailColumn1, StringTable.GetString(26622))
            SharedHolder144.Invoke(DetailColumn1, EmbeddedData.ReadInt32(94596) <> 0)
            ColumnFlagSetter.Invoke(DetailColumn1, EmbeddedData.ReadInt32(94600))
            ColumnHeight.Invoke(DetailColumn1, EmbeddedData.ReadInt32(94604))
            InstanceHolder743.Invoke(LegendHost.Invoke(DetailColumn2), TypeHolder85.Create(EmbeddedData.ReadInt32(94608), EmbeddedData.ReadInt32(94612), EmbeddedData.ReadInt32(94616)))
            ImportHost.Invoke(EditorPropertyAccessor.Invoke(LegendHost.Invoke(DetailColumn2)), EmbeddedData.ReadInt32(94620) <> 0)
            Velvet.Invoke(DetailColumn2, StringTable.GetString(358764))
            RegionHost.Invoke(DetailColumn2, StringTable.GetString(358787))
            Outcrop.Invoke(DetailColumn2, StringTable.GetString(28037))
            SharedHolder144.Invoke(DetailColumn2, EmbeddedData.ReadInt32(94624) <> 0)
            ColumnFlagSetter.Invoke(DetailColumn2, EmbeddedData.ReadInt32(94628))
            ColumnHeight.Invoke(DetailColumn2, EmbeddedData.ReadInt32(94632))
            InstanceHolder743.Invoke(LegendHost.Invoke(DetailColumn3), TypeHolder85.Create(EmbeddedData.ReadInt32(94636), EmbeddedData.ReadInt32(94640), EmbeddedData.ReadInt32(94644)))
            ImportHost.Invoke(EditorPropertyAccessor.Invoke(LegendHost.Invoke(DetailColumn3)), EmbeddedData.ReadInt32(94648) <> 0)
            ProtectedHolder139.Invoke(EditorPropertyAccessor.Invoke(LegendHost.Invoke(DetailColumn3)), EmbeddedData.ReadInt32(94652) <> 0)
            IconSets.Invoke(InstanceHolder342.Invoke(LegendHost.Invoke(DetailColumn3)), EmbeddedData.ReadInt32(94656))
            Velvet.Invoke(DetailColumn3, StringTable.GetString(393269))
            ProtectedInstanceHolder016.Invoke(DetailColumn3, DetailColumn3Editor)
            RegionHost.Invoke(DetailColumn3, StringTable.GetString(20632))
            Outcrop.Invoke(DetailColumn3, StringTable.GetString(29857))
            SharedHolder144.Invoke(DetailColumn3, EmbeddedData.ReadInt32(94660) <> 0)
            ColumnFlagSetter.Invoke(DetailColumn3, EmbeddedData.ReadInt32(94664))
            ColumnHeight.Invoke(DetailColumn3, EmbeddedData.ReadInt32(94668))
            ProtectedHolder139.Invoke(SlotHolder096.Invoke(SharedHolder1373.Invoke(DetailColumn3Editor)), EmbeddedData.ReadInt32(94672) <> 0)
            IconSets.Invoke(InstanceHolder342.Invoke(SharedHolder1373.Invoke(DetailColumn3Editor)), EmbeddedData.ReadInt32(94676))
            InstanceHolder94.Invoke(DetailColumn3Editor, StringTable.GetString(345799))
            DockStyleSetter.Invoke(MainGridControl, EmbeddedData.ReadInt32(94680))
            HarborHolder.Invoke(detailLevelNode, DetailGridView)
            PhotoHolder065.Invoke(detailLevelNode, StringTable.GetString(279788))
            Dim levelCollection As DevExpress.XtraGrid.GridLevelNodeCollection = SlotHolder118.Invoke(ProtectedHolder86.Invoke(MainGridControl))
            levelNodes = GridLevelNodeArrayFactory.CreateArray(EmbeddedData.ReadInt32(94684))
            levelNodes(EmbeddedData.ReadInt32(94688)) = detailLevelNode
            TypeHolder150.Invoke(levelCollection, levelNodes)
            Dim mainGrid1 As DevExpress.XtraGrid.GridControl = MainGridControl
            SlotHolder097.Create(controlLocation, EmbeddedData.ReadInt32(94692), EmbeddedData.ReadInt32(94696))
            SharedHolder058.Invoke(mainGrid1, controlLocation)
            SharedHolder140.Invoke(MainGridControl, MainGridView)
            InstanceHolder57.Invoke(MainGridControl, StringTable.GetString(29013))
            Dim repositoryCollection As DevExpress.XtraEditors.Repository.RepositoryItemCollection = RepositoryItemsGetter.Invoke(MainGridControl)
            repositoryItemArray = RepositoryItemArrayFactory.CreateRepositoryItems(EmbeddedData.ReadInt32(94700))
            repositoryItemArray(EmbeddedData.ReadInt32(94704)) = DetailColumn3Editor
            SharedHolder94.Invoke(repositoryCollection, repositoryItemArray)
            Dim mainGrid2 As DevExpress.XtraGrid.GridControl = MainGridControl
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(94708), EmbeddedData.ReadInt32(94712))
            TasselHolder.Invoke(mainGrid2, controlSize)
            InstanceHolder732.Invoke(MainGridControl, EmbeddedData.ReadInt32(94716))
            Dim viewCollection As DevExpress.XtraGrid.Repository.ViewRepositoryCollection = ProtectedHolder148.Invoke(MainGridControl)
            viewArray = BaseViewArrayFactory.CreateArray(EmbeddedData.ReadInt32(94720))
            viewArray(EmbeddedData.ReadInt32(94724)) = MainGridView
            viewArray(EmbeddedData.ReadInt32(94728)) = DetailGridView
            ReefHolder.Invoke(viewCollection, viewArray)
            Tansy.Invoke(MainGridView, EmbeddedData.ReadInt32(94732))
            Dim mainColumnCollection As DevExpress.XtraGrid.Columns.GridColumnCollection = ColumnCollectionGetter.Invoke(MainGridView)
            gridColumns = GridColumnArrayFactory.CreateArray(EmbeddedData.ReadInt32(94736))
            gridColumns(EmbeddedData.ReadInt32(94740)) = MainColumn1
            gridColumns(EmbeddedData.ReadInt32(94744)) = MainColumn2
            gridColumns(EmbeddedData.ReadInt32(94748)) = MainColumn3
            gridColumns(EmbeddedData.ReadInt32(94752)) = MainColumn4
            gridColumns(EmbeddedData.ReadInt32(94756)) = MainColumn5
            gridColumns(EmbeddedData.ReadInt32(94760)) = MainColumn6
            gridColumns(EmbeddedData.ReadInt32(94764)) = MainColumn7
            gridColumns(EmbeddedData.ReadInt32(94768)) = MainColumn8
            gridColumns(EmbeddedData.ReadInt32(94772)) = MainColumn9
            gridColumns(EmbeddedData.ReadInt32(94776)) = MainColumn10
            gridColumns(EmbeddedData.ReadInt32(94780)) = MainColumn11
            gridColumns(EmbeddedData.ReadInt32(94784)) = MainColumn12
            gridColumns(EmbeddedData.ReadInt32(94788)) = MainColumn13
            CopyCounters.Invoke(mainColumnCollection, gridColumns)
            Gully.Invoke(formatRule1, EmbeddedData.ReadInt32(94792) <> 0)
            ProtectedInstanceHolder086.Invoke(formatRule1, MainColumn13)
            SharedHolder122.Invoke(formatRule1, StringTable.GetString(112027))
            InstanceHolder743.Invoke(SlotHolder029.Invoke(conditionExpression1), TypeHolder85.Create(EmbeddedData.ReadInt32(94796), EmbeddedData.ReadInt32(94800), EmbeddedData.ReadInt32(94804)))
            ImportHost.Invoke(EditorPropertyAccessor.Invoke(SlotHolder029.Invoke(conditionExpression1)), EmbeddedData.ReadInt32(94808) <> 0)
            CinderHolder.Invoke(conditionExpression1, StringTable.GetString(393280))
            PhotoHolder146.Invoke(formatRule1, conditionExpression1)
            Gully.Invoke(formatRule2, EmbeddedData.ReadInt32(94812) <> 0)
            ProtectedInstanceHolder086.Invoke(formatRule2, MainColumn13)
            SharedHolder122.Invoke(formatRule2, StringTable.GetString(112119))
            InstanceHolder743.Invoke(SlotHolder029.Invoke(conditionExpression2), TypeHolder85.Create(EmbeddedData.ReadInt32(94816), EmbeddedData.ReadInt32(94820), EmbeddedData.ReadInt32(94824)))
            ImportHost.Invoke(EditorPropertyAccessor.Invoke(SlotHolder029.Invoke(conditionExpression2)), EmbeddedData.ReadInt32(94828) <> 0)
            CinderHolder.Invoke(conditionExpression2, StringTable.GetString(393317))
            PhotoHolder146.Invoke(formatRule2, conditionExpression2)
            SharedInstanceHolder096.Invoke(formatRule3, MainColumn13)
            SharedHolder122.Invoke(formatRule3, StringTable.GetString(349286))
            InstanceHolder743.Invoke(SlotHolder029.Invoke(conditionExpression3), TypeHolder85.Create(EmbeddedData.ReadInt32(94832), EmbeddedData.ReadInt32(94836), EmbeddedData.ReadInt32(94840)))
            ImportHost.Invoke(EditorPropertyAccessor.Invoke(SlotHolder029.Invoke(conditionExpression3)), EmbeddedData.ReadInt32(94844) <> 0)
            CinderHolder.Invoke(conditionExpression3, StringTable.GetString(393396))
            PhotoHolder146.Invoke(formatRule3, conditionExpression3)
            Dim ruleIndex1 As Integer = InstanceHolder125.Invoke(SharedHolder147.Invoke(MainGridView), formatRule1)
            Dim ruleIndex2 As Integer = InstanceHolder125.Invoke(SharedHolder147.Invoke(MainGridView), formatRule2)
            Dim ruleIndex3 As Integer = InstanceHolder125.Invoke(SharedHolder147.Invoke(MainGridView), formatRule3)
            InstanceHolder632.Invoke(MainGridView, MainGridControl)
            TypeHolder100.Invoke(MainGridView, StringTable.GetString(13958))
            CellValueBinder.Invoke(SlotHolder054.Invoke(MainGridView), EmbeddedData.ReadInt32(94848) <> 0)
            SlotHolder148.Invoke(FocusRings.Invoke(MainGridView), EmbeddedData.ReadInt32(94852) <> 0)
            ColorHost.Invoke(SharedHolder1112.GridOptionsViewGetterAlt(MainGridView), EmbeddedData.ReadInt32(94856) <> 0)
            GridOptionsViewFlagSetter.Invoke(SharedHolder1112.GridOptionsViewGetterAlt(MainGridView), EmbeddedData.ReadInt32(94860) <> 0)
            SharedHolder093.Invoke(MainGridView, EmbeddedData.ReadInt32(94864))
            CanvasBounds.Invoke(MainGridView, StringTable.GetString(333909))
            SharedHolder29.Invoke(MainGridView, EmbeddedData.ReadInt32(94868))
            Velvet.Invoke(MainColumn1, StringTable.GetString(20593))
            RegionHost.Invoke(MainColumn1, StringTable.GetString(20593))
            Outcrop.Invoke(MainColumn1, StringTable.GetString(393473))
            SharedHolder144.Invoke(MainColumn1, EmbeddedData.ReadInt32(94872) <> 0)
            ColumnFlagSetter.Invoke(MainColumn1, EmbeddedData.ReadInt32(94876))
            Velvet.Invoke(MainColumn2, StringTable.GetString(60493))
            RegionHost.Invoke(MainColumn2, StringTable.GetString(60493))
            Outcrop.Invoke(MainColumn2, StringTable.GetString(393504))
            SharedHolder144.Invoke(MainColumn2, EmbeddedData.ReadInt32(94880) <> 0)
            ColumnFlagSetter.Invoke(MainColumn2, EmbeddedData.ReadInt32(94884))
            Velvet.Invoke(MainColumn3, StringTable.GetString(393535))
            RegionHost.Invoke(MainColumn3, StringTable.GetString(393554))
            Outcrop.Invoke(MainColumn3, StringTable.GetString(16760))
            SharedHolder144.Invoke(MainColumn3, EmbeddedData.ReadInt32(94888) <> 0)
            ColumnFlagSetter.Invoke(MainColumn3, EmbeddedData.ReadInt32(94892))
            Velvet.Invoke(MainColumn4, StringTable.GetString(16732))
            RegionHost.Invoke(MainColumn4, StringTable.GetString(16747))
            Outcrop.Invoke(MainColumn4, StringTable.GetString(16827))
            SharedHolder144.Invoke(MainColumn4, EmbeddedData.ReadInt32(94896) <> 0)
            ColumnFlagSetter.Invoke(MainColumn4, EmbeddedData.ReadInt32(94900))
            Velvet.Invoke(MainColumn5, StringTable.GetString(16783))
            RegionHost.Invoke(MainColumn5, StringTable.GetString(16806))
            Outcrop.Invoke(MainColumn5, StringTable.GetString(16888))
            SharedHolder144.Invoke(MainColumn5, EmbeddedData.ReadInt32(94904) <> 0)
            ColumnFlagSetter.Invoke(MainColumn5, EmbeddedData.ReadInt32(94908))
            Velvet.Invoke(MainColumn6, StringTable.GetString(16850))
            RegionHost.Invoke(MainColumn6, StringTable.GetString(16869))
            Outcrop.Invoke(MainColumn6, StringTable.GetString(16955))
            SharedHolder144.Invoke(MainColumn6, EmbeddedData.ReadInt32(94912) <> 0)
            ColumnFlagSetter.Invoke(MainColumn6, EmbeddedData.ReadInt32(94916))
            Velvet.Invoke(MainColumn7, StringTable.GetString(16911))
            RegionHost.Invoke(MainColumn7, StringTable.GetString(16934))
            Outcrop.Invoke(MainColumn7, StringTable.GetString(25933))
            SharedHolder144.Invoke(MainColumn7, EmbeddedData.ReadInt32(94920) <> 0)
            ColumnFlagSetter.Invoke(MainColumn7, EmbeddedData.ReadInt32(94924))
            Velvet.Invoke(MainColumn8, StringTable.GetString(333961))
            RegionHost.Invoke(MainColumn8, StringTable.GetString(54795))
            Outcrop.Invoke(MainColumn8, StringTable.GetString(26645))
            SharedHolder144.Invoke(MainColumn8, EmbeddedData.ReadInt32(94928) <> 0)
            ColumnFlagSetter.Invoke(MainColumn8, EmbeddedData.ReadInt32(94932))
            Velvet.Invoke(MainColumn9, StringTable.GetString(25916))
            RegionHost.Invoke(MainColumn9, StringTable.GetString(20632))
            Outcrop.Invoke(MainColumn9, StringTable.GetString(26014))
            SharedHolder144.Invoke(MainColumn9, EmbeddedData.ReadInt32(94936) <> 0)
            ColumnFlagSetter.Invoke(MainColumn9, EmbeddedData.ReadInt32(94940))
            Velvet.Invoke(MainColumn10, StringTable.GetString(334036))
            RegionHost.Invoke(MainColumn10, StringTable.GetString(334061))
            Outcrop.Invoke(MainColumn10, StringTable.GetString(26706))
            SharedHolder144.Invoke(MainColumn10, EmbeddedData.ReadInt32(94944) <> 0)
            ColumnFlagSetter.Invoke(MainColumn10, EmbeddedData.ReadInt32(94948))
            Velvet.Invoke(MainColumn11, StringTable.GetString(334115))
            RegionHost.Invoke(MainColumn11, StringTable.GetString(334148))
            Outcrop.Invoke(MainColumn11, StringTable.GetString(26776))
            SharedHolder144.Invoke(MainColumn11, EmbeddedData.ReadInt32(94952) <> 0)
            ColumnFlagSetter.Invoke(MainColumn11, EmbeddedData.ReadInt32(94956))
            Velvet.Invoke(MainColumn12, StringTable.GetString(334198))
            RegionHost.Invoke(MainColumn12, StringTable.GetString(334217))
            Outcrop.Invoke(MainColumn12, StringTable.GetString(28202))
            ProtectedInstanceHolder040.Invoke(DefaultFonts.Invoke(MainColumn12), EmbeddedData.ReadInt32(94960) <> 0)
            Velvet.Invoke(MainColumn13, StringTable.GetString(322767))
            RegionHost.Invoke(MainColumn13, StringTable.GetString(322808))
            Outcrop.Invoke(MainColumn13, StringTable.GetString(322833))
            UnboundTypeSetter.Invoke(MainColumn13, EmbeddedData.ReadInt32(94964))
            ProtectedInstanceHolder058.Invoke(FilterGroupControl, EmbeddedData.ReadInt32(94968))
            ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(FilterGroupControl), FilterCheckEdit)
            ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(FilterGroupControl), StatusComboBoxEdit)
            ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(FilterGroupControl), ExportExcelButton)
            ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(FilterGroupControl), AddButton)
            ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(FilterGroupControl), StartDateEdit)
            ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(FilterGroupControl), RefreshButton)
            ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(FilterGroupControl), StartDateLabel)
            ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(FilterGroupControl), EndDateLabel)
            ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(FilterGroupControl), EndDateEdit)
            Prism.Invoke(FilterGroupControl, EmbeddedData.ReadInt32(94972))
            Dim groupControl1 As DevExpress.XtraEditors.GroupControl = FilterGroupControl
            SlotHolder097.Create(controlLocation, EmbeddedData.ReadInt32(94976), EmbeddedData.ReadInt32(94980))
            SharedHolder058.Invoke(groupControl1, controlLocation)
            InstanceHolder57.Invoke(FilterGroupControl, StringTable.GetString(28062))
            Dim groupControl2 As DevExpress.XtraEditors.GroupControl = FilterGroupControl
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(94984), EmbeddedData.ReadInt32(94988))
            TasselHolder.Invoke(groupControl2, controlSize)
            InstanceHolder732.Invoke(FilterGroupControl, EmbeddedData.ReadInt32(94992))
            XenonHolder.Invoke(FilterGroupControl, StringTable.GetString(28062))
            Dim checkEdit1 As DevExpress.XtraEditors.CheckEdit = FilterCheckEdit
            SlotHolder097.Create(controlLocation, EmbeddedData.ReadInt32(94996), EmbeddedData.ReadInt32(95000))
            SharedHolder058.Invoke(checkEdit1, controlLocation)
            InstanceHolder57.Invoke(FilterCheckEdit, StringTable.GetString(393571))
            InstanceHolder073.Invoke(SingletonHolder07.Invoke(FilterCheckEdit), StringTable.GetString(393614))
            Dim checkEdit2 As DevExpress.XtraEditors.CheckEdit = FilterCheckEdit
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95004), EmbeddedData.ReadInt32(95008))
            TasselHolder.Invoke(checkEdit2, controlSize)
            InstanceHolder732.Invoke(FilterCheckEdit, EmbeddedData.ReadInt32(95012))
            ProtectedHolder125.SetVisible(FilterCheckEdit, EmbeddedData.ReadInt32(95016) <> 0)
            InstanceHolder92.Invoke(StatusComboBoxEdit, StringTable.GetString(393671))
            Dim comboBox1 As DevExpress.XtraEditors.ComboBoxEdit = StatusComboBoxEdit
            SlotHolder097.Create(controlLocation, EmbeddedData.ReadInt32(95020), EmbeddedData.ReadInt32(95024))
            SharedHolder058.Invoke(comboBox1, controlLocation)
            InstanceHolder57.Invoke(StatusComboBoxEdit, StringTable.GetString(393696))
            Dim comboButtons As DevExpress.XtraEditors.Controls.EditorButtonCollection = AnchorHolder.Invoke(Gorse.Invoke(StatusComboBoxEdit))
            editorButtons = EditorButtonArrayFactory.CreateEditorButtons(EmbeddedData.ReadInt32(95028))
            editorButtons(EmbeddedData.ReadInt32(95032)) = SingletonHolder38.Create(EmbeddedData.ReadInt32(95036))
            NavHost.Invoke(comboButtons, editorButtons)
            Dim comboItemCollection As DevExpress.XtraEditors.Controls.ComboBoxItemCollection = PhotoHolder015.Invoke(Gorse.Invoke(StatusComboBoxEdit))
            comboItems = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(95040))
            comboItems(EmbeddedData.ReadInt32(95044)) = StringTable.GetString(393671)
            comboItems(EmbeddedData.ReadInt32(95048)) = StringTable.GetString(393723)
            comboItems(EmbeddedData.ReadInt32(95052)) = StringTable.GetString(393768)
            ProtectedInstanceHolder004.Invoke(comboItemCollection, comboItems)
            TextEditStyleSetter.Invoke(Gorse.Invoke(StatusComboBoxEdit), EmbeddedData.ReadInt32(95056))
            Dim comboBox2 As DevExpress.XtraEditors.ComboBoxEdit = StatusComboBoxEdit
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95060), EmbeddedData.ReadInt32(95064))
            TasselHolder.Invoke(comboBox2, controlSize)
            InstanceHolder732.Invoke(StatusComboBoxEdit, EmbeddedData.ReadInt32(95068))
            ConverterHost.Invoke(SlotHolder150.Invoke(ExportExcelButton), AppResources.exporttoxlsx_16x16)
            Dim excelButton1 As DevExpress.XtraEditors.SimpleButton = ExportExcelButton
            SlotHolder097.Create(controlLocation, EmbeddedData.ReadInt32(95072), EmbeddedData.ReadInt32(95076))
            SharedHolder058.Invoke(excelButton1, controlLocation)
            InstanceHolder57.Invoke(ExportExcelButton, StringTable.GetString(341922))
            Dim excelButton2 As DevExpress.XtraEditors.SimpleButton = ExportExcelButton
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95080), EmbeddedData.ReadInt32(95084))
            TasselHolder.Invoke(excelButton2, controlSize)
            InstanceHolder732.Invoke(ExportExcelButton, EmbeddedData.ReadInt32(95088))
            SharedHolder53.Invoke(ExportExcelButton, StringTable.GetString(341941))
            ConverterHost.Invoke(SlotHolder150.Invoke(AddButton), AppResources.additem_16x16)
            Dim addButton1 As DevExpress.XtraEditors.SimpleButton = AddButton
            SlotHolder097.Create(controlLocation, EmbeddedData.ReadInt32(95092), EmbeddedData.ReadInt32(95096))
            SharedHolder058.Invoke(addButton1, controlLocation)
            InstanceHolder57.Invoke(AddButton, StringTable.GetString(334286))
            Dim addButton2 As DevExpress.XtraEditors.SimpleButton = AddButton
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95100), EmbeddedData.ReadInt32(95104))
            TasselHolder.Invoke(addButton2, controlSize)
            InstanceHolder732.Invoke(AddButton, EmbeddedData.ReadInt32(95108))
            SharedHolder53.Invoke(AddButton, StringTable.GetString(334311))
            EditValueSetter.Invoke(StartDateEdit, SessionSettings.Value)
            Dim startDate1 As DevExpress.XtraEditors.DateEdit = StartDateEdit
            SlotHolder097.Create(controlLocation, EmbeddedData.ReadInt32(95112), EmbeddedData.ReadInt32(95116))
            SharedHolder058.Invoke(startDate1, controlLocation)
            InstanceHolder57.Invoke(StartDateEdit, StringTable.GetString(341987))
            Dim startDateButtons As DevExpress.XtraEditors.Controls.EditorButtonCollection = AnchorHolder.Invoke(InstanceHolder105.Invoke(StartDateEdit))
            editorButtons = EditorButtonArrayFactory.CreateEditorButtons(EmbeddedData.ReadInt32(95120))
            editorButtons(EmbeddedData.ReadInt32(95124)) = SingletonHolder38.Create(EmbeddedData.ReadInt32(95128))
            NavHost.Invoke(startDateButtons, editorButtons)
            Dim startCalendarButtons As DevExpress.XtraEditors.Controls.EditorButtonCollection = AnchorHolder.Invoke(Rampart.Invoke(InstanceHolder105.Invoke(StartDateEdit)))
            editorButtons = EditorButtonArrayFactory.CreateEditorButtons(EmbeddedData.ReadInt32(95132))
            editorButtons(EmbeddedData.ReadInt32(95136)) = SingletonHolder38.Create(EmbeddedData.ReadInt32(95140))
            NavHost.Invoke(startCalendarButtons, editorButtons)
            Dim startDate2 As DevExpress.XtraEditors.DateEdit = StartDateEdit
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95144), EmbeddedData.ReadInt32(95148))
            TasselHolder.Invoke(startDate2, controlSize)
            InstanceHolder732.Invoke(StartDateEdit, EmbeddedData.ReadInt32(95152))
            ConverterHost.Invoke(SlotHolder150.Invoke(RefreshButton), AppResources.refresh_16x16)
            Dim refreshButton1 As DevExpress.XtraEditors.SimpleButton = RefreshButton
            SlotHolder097.Create(controlLocation, EmbeddedData.ReadInt32(95156), EmbeddedData.ReadInt32(95160))
            SharedHolder058.Invoke(refreshButton1, controlLocation)
            InstanceHolder57.Invoke(RefreshButton, StringTable.GetString(341966))
            Dim refreshButton2 As DevExpress.XtraEditors.SimpleButton = RefreshButton
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95164), EmbeddedData.ReadInt32(95168))
            TasselHolder.Invoke(refreshButton2, controlSize)
            InstanceHolder732.Invoke(RefreshButton, EmbeddedData.ReadInt32(95172))
            SharedHolder53.Invoke(RefreshButton, StringTable.GetString(111343))
            InstanceHolder22.Invoke(StartDateLabel, EmbeddedData.ReadInt32(95176))
            Dim startLabel1 As DevExpress.XtraEditors.LabelControl = StartDateLabel
            SlotHolder097.Create(controlLocation, EmbeddedData.ReadInt32(95180), EmbeddedData.ReadInt32(95184))
            SharedHolder058.Invoke(startLabel1, controlLocation)
            InstanceHolder57.Invoke(StartDateLabel, StringTable.GetString(31789))
            Dim startLabel2 As DevExpress.XtraEditors.LabelControl = StartDateLabel
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95188), EmbeddedData.ReadInt32(95192))
            TasselHolder.Invoke(startLabel2, controlSize)
            InstanceHolder732.Invoke(StartDateLabel, EmbeddedData.ReadInt32(95196))
            InstanceHolder332.Invoke(StartDateLabel, StringTable.GetString(342025))
            InstanceHolder22.Invoke(EndDateLabel, EmbeddedData.ReadInt32(95200))
            Dim endLabel1 As DevExpress.XtraEditors.LabelControl = EndDateLabel
            SlotHolder097.Create(controlLocation, EmbeddedData.ReadInt32(95204), EmbeddedData.ReadInt32(95208))
            SharedHolder058.Invoke(endLabel1, controlLocation)
            InstanceHolder57.Invoke(EndDateLabel, StringTable.GetString(28854))
            Dim endLabel2 As DevExpress.XtraEditors.LabelControl = EndDateLabel
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95212), EmbeddedData.ReadInt32(95216))
            TasselHolder.Invoke(endLabel2, controlSize)
            InstanceHolder732.Invoke(EndDateLabel, EmbeddedData.ReadInt32(95220))
            InstanceHolder332.Invoke(EndDateLabel, StringTable.GetString(393807))
            EditValueSetter.Invoke(EndDateEdit, SessionSettings.Value)
            Dim endDate1 As DevExpress.XtraEditors.DateEdit = EndDateEdit
            SlotHolder097.Create(controlLocation, EmbeddedData.ReadInt32(95224), EmbeddedData.ReadInt32(95228))
            SharedHolder058.Invoke(endDate1, controlLocation)
            InstanceHolder57.Invoke(EndDateEdit, StringTable.GetString(342006))
            Dim endDateButtons As DevExpress.XtraEditors.Controls.EditorButtonCollection = AnchorHolder.Invoke(InstanceHolder105.Invoke(EndDateEdit))
            editorButtons = EditorButtonArrayFactory.CreateEditorButtons(EmbeddedData.ReadInt32(95232))
            editorButtons(EmbeddedData.ReadInt32(95236)) = SingletonHolder38.Create(EmbeddedData.ReadInt32(95240))
            NavHost.Invoke(endDateButtons, editorButtons)
            Dim endCalendarButtons As DevExpress.XtraEditors.Controls.EditorButtonCollection = AnchorHolder.Invoke(Rampart.Invoke(InstanceHolder105.Invoke(EndDateEdit)))
            editorButtons = EditorButtonArrayFactory.CreateEditorButtons(EmbeddedData.ReadInt32(95244))
            editorButtons(EmbeddedData.ReadInt32(95248)) = SingletonHolder38.Create(EmbeddedData.ReadInt32(95252))
            NavHost.Invoke(endCalendarButtons, editorButtons)
            Dim endDate2 As DevExpress.XtraEditors.DateEdit = EndDateEdit
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95256), EmbeddedData.ReadInt32(95260))
            TasselHolder.Invoke(endDate2, controlSize)
            InstanceHolder732.Invoke(EndDateEdit, EmbeddedData.ReadInt32(95264))
            Dim menuItemCollection As System.Windows.Forms.ToolStripItemCollection = ToolStripItemsProvider.Invoke(GridContextMenu)
            menuItems = ToolStripItemArrayFactory.CreateArray(EmbeddedData.ReadInt32(95268))
            menuItems(EmbeddedData.ReadInt32(95272)) = ContextMenuItem1
            menuItems(EmbeddedData.ReadInt32(95276)) = ContextMenuItem2
            menuItems(EmbeddedData.ReadInt32(95280)) = ContextMenuSeparator
            menuItems(EmbeddedData.ReadInt32(95284)) = ContextMenuItem3
            menuItems(EmbeddedData.ReadInt32(95288)) = ContextMenuItem4
            SlateHolder.Invoke(menuItemCollection, menuItems)
            InstanceHolder57.Invoke(GridContextMenu, StringTable.GetString(33436))
            Dim contextMenu As System.Windows.Forms.ContextMenuStrip = GridContextMenu
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95292), EmbeddedData.ReadInt32(95296))
            TasselHolder.Invoke(contextMenu, controlSize)
            InstanceHolder86.Invoke(ContextMenuItem1, DefaultHolder31.Create(StringTable.GetString(346189), EmbeddedData.ReadSingle(95300), EmbeddedData.ReadInt32(95304)))
            ProtectedHolder24.Invoke(ContextMenuItem1, StringTable.GetString(393828))
            Dim menuItem1 As System.Windows.Forms.ToolStripMenuItem = ContextMenuItem1
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95308), EmbeddedData.ReadInt32(95312))
            ProtectedHolder93.Invoke(menuItem1, controlSize)
            SlotHolder064.Invoke(ContextMenuItem1, StringTable.GetString(346271))
            InstanceHolder86.Invoke(ContextMenuItem2, SingletonHolder31.Create(StringTable.GetString(346189), EmbeddedData.ReadSingle(95316)))
            ProtectedHolder24.Invoke(ContextMenuItem2, StringTable.GetString(113705))
            Dim menuItem2 As System.Windows.Forms.ToolStripMenuItem = ContextMenuItem2
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95320), EmbeddedData.ReadInt32(95324))
            ProtectedHolder93.Invoke(menuItem2, controlSize)
            SlotHolder064.Invoke(ContextMenuItem2, StringTable.GetString(113762))
            ProtectedHolder24.Invoke(ContextMenuSeparator, StringTable.GetString(113787))
            Dim separator As System.Windows.Forms.ToolStripSeparator = ContextMenuSeparator
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95328), EmbeddedData.ReadInt32(95332))
            ProtectedHolder93.Invoke(separator, controlSize)
            InstanceHolder86.Invoke(ContextMenuItem3, SingletonHolder31.Create(StringTable.GetString(346189), EmbeddedData.ReadSingle(95336)))
            ProtectedHolder24.Invoke(ContextMenuItem3, StringTable.GetString(342165))
            Dim menuItem3 As System.Windows.Forms.ToolStripMenuItem = ContextMenuItem3
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95340), EmbeddedData.ReadInt32(95344))
            ProtectedHolder93.Invoke(menuItem3, controlSize)
            SlotHolder064.Invoke(ContextMenuItem3, StringTable.GetString(342232))
            InstanceHolder86.Invoke(ContextMenuItem4, SingletonHolder31.Create(StringTable.GetString(346189), EmbeddedData.ReadSingle(95348)))
            ProtectedHolder24.Invoke(ContextMenuItem4, StringTable.GetString(342267))
            Dim menuItem4 As System.Windows.Forms.ToolStripMenuItem = ContextMenuItem4
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95352), EmbeddedData.ReadInt32(95356))
            ProtectedHolder93.Invoke(menuItem4, controlSize)
            SlotHolder064.Invoke(ContextMenuItem4, StringTable.GetString(198937))
            Dim form1 As ReportForm = Me
            SharedInstanceHolder095.Create(scaleDimensions, EmbeddedData.ReadSingle(95360), EmbeddedData.ReadSingle(95364))
            ProtectedInstanceHolder005.Invoke(form1, scaleDimensions)
            ImpellerHolder.Invoke(Me, EmbeddedData.ReadInt32(95368))
            Dim form2 As ReportForm = Me
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(95372), EmbeddedData.ReadInt32(95376))
            PhotoHolder028.Invoke(form2, controlSize)
            ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me), MainGridControl)
            ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me), FilterGroupControl)
            InstanceHolder57.Invoke(Me, StringTable.GetString(22413))
            SlotHolder008.Invoke(Me, StringTable.GetString(8964))
            InstanceHolder164.Invoke(DetailGridView)
            InstanceHolder164.Invoke(DetailColumn3Editor)
            InstanceHolder164.Invoke(MainGridControl)
            InstanceHolder164.Invoke(MainGridView)
            InstanceHolder164.Invoke(FilterGroupControl)
            EnabledSetter.Invoke(FilterGroupControl, EmbeddedData.ReadInt32(95380) <> 0)
            InstanceHolder164.Invoke(SingletonHolder07.Invoke(FilterCheckEdit))
            InstanceHolder164.Invoke(Gorse.Invoke(StatusComboBoxEdit))
            InstanceHolder164.Invoke(Rampart.Invoke(InstanceHolder105.Invoke(StartDateEdit)))
            InstanceHolder164.Invoke(InstanceHolder105.Invoke(StartDateEdit))
            InstanceHolder164.Invoke(Rampart.Invoke(InstanceHolder105.Invoke(EndDateEdit)))
            InstanceHolder164.Invoke(InstanceHolder105.Invoke(EndDateEdit))
            EnabledSetter.Invoke(GridContextMenu, EmbeddedData.ReadInt32(95384) <> 0)
            SharedHolder09.Invoke(Me, EmbeddedData.ReadInt32(95388) <> 0)
            Me.OpenMenuItem = Me.ContextMenuItem3
            Me.ExitMenuItem = Me.ContextMenuItem4
            Me.KeyColumn = Me.MainColumn11
            Me.CategoryComboBox = Me.StatusComboBoxEdit
            Me.StatusLabel = Me.EndDateLabel
            Me.TitleColumn = Me.MainColumn12
            Me.DateColumn = Me.MainColumn13
            Me.RecordGridView = Me.DetailGridView
            Me.AmountColumn2 = Me.DetailColumn1
            Me.CodeColumn = Me.DetailColumn2
            Me.NotesColumn = Me.DetailColumn3
            Me.NotesEditor = Me.DetailColumn3Editor
            Me.ActiveCheckBox = Me.FilterCheckEdit
            Me.GroupColumn = Me.StartDateEdit
            Me.ValueColumn = Me.EndDateEdit
            Me.MainGrid = Me.MainGridControl
            Me.Session = Me.MainGridView
            Me.OpenRecordMenuItem = Me.ContextMenuItem2
            Me._groupControl = Me.FilterGroupControl
            Me._printButton = Me.ExportExcelButton
            Me._newTaskButton = Me.AddButton
            Me._endDateEdit = Me.EndDateEdit
            Me._listButton = Me.RefreshButton
            Me._filterLabel = Me.StartDateLabel
            Me._startDateEdit = Me.StartDateEdit
            Me._taskGrid = Me.MainGridControl
            Me._taskGridView = Me.MainGridView
            Me._gridColumn2 = Me.MainColumn2
            Me._gridColumn3 = Me.MainColumn3
            Me._gridColumn4 = Me.MainColumn4
            Me._gridColumn5 = Me.MainColumn5
            Me._gridColumn10 = Me.MainColumn6
            Me._gridColumn6 = Me.MainColumn7
            Me._gridColumn8 = Me.MainColumn8
            Me._gridColumn9 = Me.MainColumn9
            Me._gridColumn11 = Me.MainColumn10
            Me._contextMenu = Me.GridContextMenu
            Me._openTaskMenuItem = Me.ContextMenuItem1
            Me._openSiteMenuItem = Me.ContextMenuItem2
            Me._menuSeparator = Me.ContextMenuSeparator
            Me._columnSettingsMenuItem = Me.ContextMenuItem3
            Me._tableSettingsMenuItem = Me.ContextMenuItem4
            Me._completedColumn = Me.MainColumn11
            Me._taskTypeCombo = Me.StatusComboBoxEdit
            Me._label2 = Me.EndDateLabel
            Me._statusColumn = Me.MainColumn12
            Me._gridColumn1 = Me.MainColumn13
            Me._gridView2 = Me.DetailGridView
            Me._gridColumn7 = Me.DetailColumn1
            Me._gridColumn12 = Me.DetailColumn2
            Me._gridColumn13 = Me.DetailColumn3
            Me._memoEditRepository = Me.DetailColumn3Editor
            Me._allStaffCheck = Me.FilterCheckEdit
            AddHandler ContextMenuItem1.Click, AddressOf OnEditTaskClick
            AddHandler ContextMenuItem2.Click, AddressOf OnOpenRecordClick
            AddHandler ContextMenuItem4.Click, AddressOf OnTableSettingsClick
            AddHandler AddButton.Click, AddressOf OnNewItemClick
            AddHandler RefreshButton.Click, AddressOf OnRefreshClick
            AddHandler MainGridView.PopupMenuShowing, AddressOf OnGridPopupMenuShowing
            AddHandler Me.Load, AddressOf OnFormLoad
            AddHandler Me.Shown, AddressOf OnFormShown
            AddHandler Me.FormClosing, AddressOf OnFormClosing
        Catch ex As System.Exception
            ExceptionReporter.Report(ex, Me, conditionExpression1, conditionExpression2, conditionExpression3, formatRule1, formatRule2, formatRule3, detailLevelNode)
            Throw
        End Try
    End Sub

End Class
