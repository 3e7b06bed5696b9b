' Builds a form with a main grid and two dock panels, one holding the filter controls and one
' holding the attachment and detail grids. InitializeComponent creates every component, sets each
' one's properties, nests the controls in their parents and adds the views, columns, format rules
' and summaries to the grids. Property values are read from StringTable and EmbeddedData. After
' the layout is done, the shorter alias fields are pointed at the same controls. The Load, Shown,
' Click, DoubleClick, PopupMenuShowing and CellValueChanged handlers are attached only at the very
' end, so none of them fire while the form is still being built.
Partial Public NotInheritable Class DataEntryForm4
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim ruleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = Nothing
        Dim ruleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = Nothing
        Dim formatRule1 As DevExpress.XtraGrid.GridFormatRule = Nothing
        Dim formatRule2 As DevExpress.XtraGrid.GridFormatRule = Nothing
        Dim pointValue As System.Drawing.Point = Nothing
        Dim buttons As DevExpress.XtraEditors.Controls.EditorButton()
        Dim items As Object()
        Dim sizeValue As System.Drawing.Size = Nothing
        Dim panels As DevExpress.XtraBars.Docking.DockPanel()
        Dim names As String()
        Dim panelId As System.Guid = Nothing
        Dim repositoryItems As DevExpress.XtraEditors.Repository.RepositoryItem()
        Dim views As DevExpress.XtraGrid.Views.Base.BaseView()
        Dim columns As DevExpress.XtraGrid.Columns.GridColumn()
        Dim summaryItems As DevExpress.XtraGrid.GridSummaryItem()
        Dim menuItems As System.Windows.Forms.ToolStripItem()
        Dim scaleDimensions As System.Drawing.SizeF = Nothing

        Me._components = SlotHolder010.Create()
        formatRule1 = GridFormatRuleFactory.Create()
        ruleExpression1 = SharedHolder1422.Create()
        formatRule2 = GridFormatRuleFactory.Create()
        ruleExpression2 = SharedHolder1422.Create()
        Me.colMain1 = ScrollSteps.Create()
        Me.colMain10 = ScrollSteps.Create()
        Me.cboFilter = SharedHolder68.Create()
        Me.btnExportExcel = SlotHolder084.Create()
        Me.lblFilter = SharedInstanceHolder005.Create()
        Me.dockManager = SharedHolder80.Create(Me._components)
        Me.dockPanelFilter = SharedHolder532.Create()
        Me.dockPanelFilterContainer = SharedHolder842.Create()
        Me.chkOption = CheckEditDefaults.Create()
        Me.btnApply = SlotHolder084.Create()
        Me.btnReset = SlotHolder084.Create()
        Me.cboType = SharedHolder68.Create()
        Me.lblType = SharedInstanceHolder005.Create()
        Me.dockPanelAttachments = SharedHolder532.Create()
        Me.dockPanelAttachmentsContainer = SharedHolder842.Create()
        Me.grpAttachments = SlotHolder036.Create()
        Me.gridAttachments = GridControlFactory.Create()
        Me.gridViewAttachments = GridViewFactory.Create()
        Me.colAttachment1 = ScrollSteps.Create()
        Me.colAttachment2 = ScrollSteps.Create()
        Me.colAttachment3 = ScrollSteps.Create()
        Me.colAttachment4 = ScrollSteps.Create()
        Me.colAttachment5 = ScrollSteps.Create()
        Me.repoPictureAttachment = TypeHolder01.Create()
        Me.colAttachment6 = ScrollSteps.Create()
        Me.gridDetails = GridControlFactory.Create()
        Me.gridViewDetails = GridViewFactory.Create()
        Me.colDetail1 = ScrollSteps.Create()
        Me.colDetail2 = ScrollSteps.Create()
        Me.colDetail3 = ScrollSteps.Create()
        Me.gridViewDetailsAlt = GridViewFactory.Create()
        Me.gridMain = GridControlFactory.Create()
        Me.gridViewMain = GridViewFactory.Create()
        Me.colMain2 = ScrollSteps.Create()
        Me.colMain3 = ScrollSteps.Create()
        Me.colMain4 = ScrollSteps.Create()
        Me.colMain5 = ScrollSteps.Create()
        Me.colMain6 = ScrollSteps.Create()
        Me.colMain7 = ScrollSteps.Create()
        Me.colMain8 = ScrollSteps.Create()
        Me.colMain9 = ScrollSteps.Create()
        Me.colMain11 = ScrollSteps.Create()
        Me.repoPictureMain = TypeHolder01.Create()
        Me.colMain12 = ScrollSteps.Create()
        Me.colMain13 = ScrollSteps.Create()
        Me.contextMenuMain = ContextMenuFactory.Create(Me._components)
        Me.menuItem1 = Harbor.Create()
        Me.menuItem2 = Harbor.Create()
        PhotoHolder079.Invoke(Gorse.Invoke(Me.cboFilter))
        PhotoHolder079.Invoke(Me.dockManager)
        SharedInstanceHolder030.Invoke(Me.dockPanelFilter)
        SharedInstanceHolder030.Invoke(Me.dockPanelFilterContainer)
        PhotoHolder079.Invoke(SingletonHolder07.Invoke(Me.chkOption))
        PhotoHolder079.Invoke(Gorse.Invoke(Me.cboType))
        SharedInstanceHolder030.Invoke(Me.dockPanelAttachments)
        SharedInstanceHolder030.Invoke(Me.dockPanelAttachmentsContainer)
        PhotoHolder079.Invoke(Me.grpAttachments)
        SharedInstanceHolder030.Invoke(Me.grpAttachments)
        PhotoHolder079.Invoke(Me.gridAttachments)
        PhotoHolder079.Invoke(Me.gridViewAttachments)
        PhotoHolder079.Invoke(Me.repoPictureAttachment)
        PhotoHolder079.Invoke(Me.gridDetails)
        PhotoHolder079.Invoke(Me.gridViewDetails)
        PhotoHolder079.Invoke(Me.gridViewDetailsAlt)
        PhotoHolder079.Invoke(Me.gridMain)
        PhotoHolder079.Invoke(Me.gridViewMain)
        PhotoHolder079.Invoke(Me.repoPictureMain)
        SharedInstanceHolder030.Invoke(Me.contextMenuMain)
        SharedHolder1473.Invoke(Me)
        ' 
        ' colMain1
        ' 
        Velvet.Invoke(Me.colMain1, StringTable.GetString(389810))
        RegionHost.Invoke(Me.colMain1, StringTable.GetString(389821))
        Outcrop.Invoke(Me.colMain1, StringTable.GetString(389830))
        ColumnVisibility.Invoke(DefaultFonts.Invoke(Me.colMain1), EmbeddedData.ReadInt32(92848) <> 0)
        SharedHolder144.Invoke(Me.colMain1, EmbeddedData.ReadInt32(92852) <> 0)
        ColumnFlagSetter.Invoke(Me.colMain1, EmbeddedData.ReadInt32(92856))
        ColumnHeight.Invoke(Me.colMain1, EmbeddedData.ReadInt32(92860))
        ' 
        ' colMain10
        ' 
        Velvet.Invoke(Me.colMain10, StringTable.GetString(389861))
        RegionHost.Invoke(Me.colMain10, StringTable.GetString(79447))
        Outcrop.Invoke(Me.colMain10, StringTable.GetString(389886))
        SharedHolder144.Invoke(Me.colMain10, EmbeddedData.ReadInt32(92864) <> 0)
        ColumnFlagSetter.Invoke(Me.colMain10, EmbeddedData.ReadInt32(92868))
        ColumnHeight.Invoke(Me.colMain10, EmbeddedData.ReadInt32(92872))
        ' 
        ' cboFilter
        ' 
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(92876), EmbeddedData.ReadInt32(92880))
        SharedHolder058.Invoke(Me.cboFilter, pointValue)
        InstanceHolder57.Invoke(Me.cboFilter, StringTable.GetString(389929))
        buttons = EditorButtonArrayFactory.CreateEditorButtons(EmbeddedData.ReadInt32(92884))
        buttons(EmbeddedData.ReadInt32(92888)) = SingletonHolder38.Create(CType(EmbeddedData.ReadInt32(92892), DevExpress.XtraEditors.Controls.ButtonPredefines))
        NavHost.Invoke(AnchorHolder.Invoke(Gorse.Invoke(Me.cboFilter)), buttons)
        items = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(92896))
        items(EmbeddedData.ReadInt32(92900)) = StringTable.GetString(389946)
        items(EmbeddedData.ReadInt32(92904)) = StringTable.GetString(389989)
        items(EmbeddedData.ReadInt32(92908)) = StringTable.GetString(390046)
        items(EmbeddedData.ReadInt32(92912)) = StringTable.GetString(390139)
        items(EmbeddedData.ReadInt32(92916)) = StringTable.GetString(390226)
        items(EmbeddedData.ReadInt32(92920)) = StringTable.GetString(390281)
        items(EmbeddedData.ReadInt32(92924)) = StringTable.GetString(390402)
        ProtectedInstanceHolder004.Invoke(PhotoHolder015.Invoke(Gorse.Invoke(Me.cboFilter)), items)
        TextEditStyleSetter.Invoke(Gorse.Invoke(Me.cboFilter), CType(EmbeddedData.ReadInt32(92928), DevExpress.XtraEditors.Controls.TextEditStyles))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(92932), EmbeddedData.ReadInt32(92936))
        TasselHolder.Invoke(Me.cboFilter, sizeValue)
        InstanceHolder732.Invoke(Me.cboFilter, EmbeddedData.ReadInt32(92940))
        ' 
        ' btnExportExcel
        ' 
        SharedInstanceHolder048.Invoke(Me.btnExportExcel, CType(EmbeddedData.ReadInt32(92944), System.Windows.Forms.AnchorStyles))
        ConverterHost.Invoke(SlotHolder150.Invoke(Me.btnExportExcel), AppResources.exporttoxlsx_16x16)
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(92948), EmbeddedData.ReadInt32(92952))
        SharedHolder058.Invoke(Me.btnExportExcel, pointValue)
        InstanceHolder57.Invoke(Me.btnExportExcel, StringTable.GetString(341922))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(92956), EmbeddedData.ReadInt32(92960))
        TasselHolder.Invoke(Me.btnExportExcel, sizeValue)
        InstanceHolder732.Invoke(Me.btnExportExcel, EmbeddedData.ReadInt32(92964))
        SharedHolder53.Invoke(Me.btnExportExcel, StringTable.GetString(341941))
        ' 
        ' lblFilter
        ' 
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(92968), EmbeddedData.ReadInt32(92972))
        SharedHolder058.Invoke(Me.lblFilter, pointValue)
        InstanceHolder57.Invoke(Me.lblFilter, StringTable.GetString(28854))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(92976), EmbeddedData.ReadInt32(92980))
        TasselHolder.Invoke(Me.lblFilter, sizeValue)
        InstanceHolder732.Invoke(Me.lblFilter, EmbeddedData.ReadInt32(92984))
        InstanceHolder332.Invoke(Me.lblFilter, StringTable.GetString(390529))
        ' 
        ' dockManager
        ' 
        UrnHolder.Invoke(Me.dockManager, Me)
        panels = DockPanelArrayFactory.CreateArray(EmbeddedData.ReadInt32(92988))
        panels(EmbeddedData.ReadInt32(92992)) = Me.dockPanelFilter
        panels(EmbeddedData.ReadInt32(92996)) = Me.dockPanelAttachments
        InstanceHolder292.Invoke(ProtectedHolder152.Invoke(Me.dockManager), panels)
        names = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(93000))
        names(EmbeddedData.ReadInt32(93004)) = StringTable.GetString(298178)
        names(EmbeddedData.ReadInt32(93008)) = StringTable.GetString(298247)
        names(EmbeddedData.ReadInt32(93012)) = StringTable.GetString(298336)
        names(EmbeddedData.ReadInt32(93016)) = StringTable.GetString(298397)
        names(EmbeddedData.ReadInt32(93020)) = StringTable.GetString(298458)
        names(EmbeddedData.ReadInt32(93024)) = StringTable.GetString(298523)
        names(EmbeddedData.ReadInt32(93028)) = StringTable.GetString(298608)
        names(EmbeddedData.ReadInt32(93032)) = StringTable.GetString(298689)
        names(EmbeddedData.ReadInt32(93036)) = StringTable.GetString(298790)
        names(EmbeddedData.ReadInt32(93040)) = StringTable.GetString(298875)
        names(EmbeddedData.ReadInt32(93044)) = StringTable.GetString(298944)
        StringCollectionAdder.Invoke(FileFilters.Invoke(Me.dockManager), names)
        ' 
        ' dockPanelFilter
        ' 
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me.dockPanelFilter), Me.dockPanelFilterContainer)
        SharedHolder132.Invoke(Me.dockPanelFilter, CType(EmbeddedData.ReadInt32(93048), DevExpress.XtraBars.Docking.DockingStyle))
        InstanceHolder44.Create(panelId, StringTable.GetString(390540))
        ToolTipHost.Invoke(Me.dockPanelFilter, panelId)
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(93052), EmbeddedData.ReadInt32(93056))
        PhotoHolder084.Invoke(Me.dockPanelFilter, pointValue)
        InstanceHolder57.Invoke(Me.dockPanelFilter, StringTable.GetString(299142))
        InstanceHolder1432.Invoke(InstanceHolder06.Invoke(Me.dockPanelFilter), EmbeddedData.ReadInt32(93060) <> 0)
        DockOptionFlagA.Invoke(InstanceHolder06.Invoke(Me.dockPanelFilter), EmbeddedData.ReadInt32(93064) <> 0)
        SharedInstanceHolder034.Invoke(InstanceHolder06.Invoke(Me.dockPanelFilter), EmbeddedData.ReadInt32(93068) <> 0)
        TelemetryChannels.Invoke(InstanceHolder06.Invoke(Me.dockPanelFilter), EmbeddedData.ReadInt32(93072) <> 0)
        DropTargets.Invoke(InstanceHolder06.Invoke(Me.dockPanelFilter), EmbeddedData.ReadInt32(93076) <> 0)
        TypeHolder04.Invoke(InstanceHolder06.Invoke(Me.dockPanelFilter), EmbeddedData.ReadInt32(93080) <> 0)
        SlotHolder035.Invoke(InstanceHolder06.Invoke(Me.dockPanelFilter), EmbeddedData.ReadInt32(93084) <> 0)
        SharedHolder088.Invoke(InstanceHolder06.Invoke(Me.dockPanelFilter), EmbeddedData.ReadInt32(93088) <> 0)
        DockOptionFlagB.Invoke(InstanceHolder06.Invoke(Me.dockPanelFilter), EmbeddedData.ReadInt32(93092) <> 0)
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(93096), EmbeddedData.ReadInt32(93100))
        InstanceHolder65.Invoke(Me.dockPanelFilter, sizeValue)
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(93104), EmbeddedData.ReadInt32(93108))
        SharedHolder033.Invoke(Me.dockPanelFilter, sizeValue)
        DockPanelTextSetter.Invoke(Me.dockPanelFilter, StringTable.GetString(60117))
        ' 
        ' dockPanelFilterContainer
        ' 
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me.dockPanelFilterContainer), Me.chkOption)
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me.dockPanelFilterContainer), Me.btnApply)
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me.dockPanelFilterContainer), Me.btnReset)
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me.dockPanelFilterContainer), Me.cboType)
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me.dockPanelFilterContainer), Me.btnExportExcel)
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me.dockPanelFilterContainer), Me.cboFilter)
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me.dockPanelFilterContainer), Me.lblType)
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me.dockPanelFilterContainer), Me.lblFilter)
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(93112), EmbeddedData.ReadInt32(93116))
        SharedHolder058.Invoke(Me.dockPanelFilterContainer, pointValue)
        InstanceHolder57.Invoke(Me.dockPanelFilterContainer, StringTable.GetString(299202))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(93120), EmbeddedData.ReadInt32(93124))
        TasselHolder.Invoke(Me.dockPanelFilterContainer, sizeValue)
        InstanceHolder732.Invoke(Me.dockPanelFilterContainer, EmbeddedData.ReadInt32(93128))
        ' 
        ' chkOption
        ' 
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(93132), EmbeddedData.ReadInt32(93136))
        SharedHolder058.Invoke(Me.chkOption, pointValue)
        InstanceHolder57.Invoke(Me.chkOption, StringTable.GetString(390613))
        InstanceHolder073.Invoke(SingletonHolder07.Invoke(Me.chkOption), StringTable.GetString(390644))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(93140), EmbeddedData.ReadInt32(93144))
        TasselHolder.Invoke(Me.chkOption, sizeValue)
        InstanceHolder732.Invoke(Me.chkOption, EmbeddedData.ReadInt32(93148))
        ' 
        ' btnApply
        ' 
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(93152), EmbeddedData.ReadInt32(93156))
        SharedHolder058.Invoke(Me.btnApply, pointValue)
        InstanceHolder57.Invoke(Me.btnApply, StringTable.GetString(390683))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(93160), EmbeddedData.ReadInt32(93164))
        TasselHolder.Invoke(Me.btnApply, sizeValue)
        InstanceHolder732.Invoke(Me.btnApply, EmbeddedData.ReadInt32(93168))
        SharedHolder53.Invoke(Me.btnApply, StringTable.GetString(390724))
        ' 
        ' btnReset
        ' 
        ConverterHost.Invoke(SlotHolder150.Invoke(Me.btnReset), AppResources.reset2_16x16)
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(93172), EmbeddedData.ReadInt32(93176))
        SharedHolder058.Invoke(Me.btnReset, pointValue)
        InstanceHolder57.Invoke(Me.btnReset, StringTable.GetString(53272))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(93180), EmbeddedData.ReadInt32(93184))
        TasselHolder.Invoke(Me.btnReset, sizeValue)
        InstanceHolder732.Invoke(Me.btnReset, EmbeddedData.ReadInt32(93188))
        SharedHolder53.Invoke(Me.btnReset, StringTable.GetString(342767))
        ' 
        ' cboType
        ' 
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(93192), EmbeddedData.ReadInt32(93196))
        SharedHolder058.Invoke(Me.cboType, pointValue)
        InstanceHolder57.Invoke(Me.cboType, StringTable.GetString(385814))
        buttons = EditorButtonArrayFactory.CreateEditorButtons(EmbeddedData.ReadInt32(93200))
        buttons(EmbeddedData.ReadInt32(93204)) = SingletonHolder38.Create(CType(EmbeddedData.ReadInt32(93208), DevExpress.XtraEditors.Controls.ButtonPredefines))
        NavHost.Invoke(AnchorHolder.Invoke(Gorse.Invoke(Me.cboType)), buttons)
        TextEditStyleSetter.Invoke(Gorse.Invoke(Me.cboType), CType(EmbeddedData.ReadInt32(93212), DevExpress.XtraEditors.Controls.TextEditStyles))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(93216), EmbeddedData.ReadInt32(93220))
        TasselHolder.Invoke(Me.cboType, sizeValue)
        InstanceHolder732.Invoke(Me.cboType, EmbeddedData.ReadInt32(93224))
        ' 
        ' lblType
        ' 
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(93228), EmbeddedData.ReadInt32(93232))
        SharedHolder058.Invoke(Me.lblType, pointValue)
        InstanceHolder57.Invoke(Me.lblType, StringTable.GetString(31789))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(93236), EmbeddedData.ReadInt32(93240))
        TasselHolder.Invoke(Me.lblType, sizeValue)
        InstanceHolder732.Invoke(Me.lblType, EmbeddedData.ReadInt32(93244))
        InstanceHolder332.Invoke(Me.lblType, StringTable.GetString(385831))
        ' 
        ' dockPanelAttachments
        ' 
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me.dockPanelAttachments), Me.dockPanelAttachmentsContainer)
        SharedHolder132.Invoke(Me.dockPanelAttachments, CType(EmbeddedData.ReadInt32(93248), DevExpress.XtraBars.Docking.DockingStyle))
        InstanceHolder44.Create(panelId, StringTable.GetString(390797))
        ToolTipHost.Invoke(Me.dockPanelAttachments, panelId)
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(93252), EmbeddedData.ReadInt32(93256))
        PhotoHolder084.Invoke(Me.dockPanelAttachments, pointValue)
        InstanceHolder57.Invoke(Me.dockPanelAttachments, StringTable.GetString(331054))
        InstanceHolder1432.Invoke(InstanceHolder06.Invoke(Me.dockPanelAttachments), EmbeddedData.ReadInt32(93260) <> 0)
        InstanceHolder45.Invoke(InstanceHolder06.Invoke(Me.dockPanelAttachments), EmbeddedData.ReadInt32(93264) <> 0)
        DockOptionFlagA.Invoke(InstanceHolder06.Invoke(Me.dockPanelAttachments), EmbeddedData.ReadInt32(93268) <> 0)
        SharedInstanceHolder034.Invoke(InstanceHolder06.Invoke(Me.dockPanelAttachments), EmbeddedData.ReadInt32(93272) <> 0)
        DropTargets.Invoke(InstanceHolder06.Invoke(Me.dockPanelAttachments), EmbeddedData.ReadInt32(93276) <> 0)
        TypeHolder04.Invoke(InstanceHolder06.Invoke(Me.dockPanelAttachments), EmbeddedData.ReadInt32(93280) <> 0)
        ParserHost.Invoke(InstanceHolder06.Invoke(Me.dockPanelAttachments), CType(EmbeddedData.ReadInt32(93284), DevExpress.XtraBars.Docking.Helpers.ResizeDirection))
        SlotHolder035.Invoke(InstanceHolder06.Invoke(Me.dockPanelAttachments), EmbeddedData.ReadInt32(93288) <> 0)
        SharedHolder088.Invoke(InstanceHolder06.Invoke(Me.dockPanelAttachments), EmbeddedData.ReadInt32(93292) <> 0)
        DockOptionFlagB.Invoke(InstanceHolder06.Invoke(Me.dockPanelAttachments), EmbeddedData.ReadInt32(93296) <> 0)
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(93300), EmbeddedData.ReadInt32(93304))
        InstanceHolder65.Invoke(Me.dockPanelAttachments, sizeValue)
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(93308), EmbeddedData.ReadInt32(93312))
        SharedHolder033.Invoke(Me.dockPanelAttachments, sizeValue)
        DockPanelTextSetter.Invoke(Me.dockPanelAttachments, StringTable.GetString(390870))
        ' 
        ' dockPanelAttachmentsContainer
        ' 
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me.dockPanelAttachmentsContainer), Me.grpAttachments)
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me.dockPanelAttachmentsContainer), Me.gridDetails)
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(93316), EmbeddedData.ReadInt32(93320))
        SharedHolder058.Invoke(Me.dockPanelAttachmentsContainer, pointValue)
        InstanceHolder57.Invoke(Me.dockPanelAttachmentsContainer, StringTable.GetString(331075))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(93324), EmbeddedData.ReadInt32(93328))
        TasselHolder.Invoke(Me.dockPanelAttachmentsContainer, sizeValue)
        InstanceHolder732.Invoke(Me.dockPanelAttachmentsContainer, EmbeddedData.ReadInt32(93332))
        ' 
        ' grpAttachments
        ' 
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me.grpAttachments), Me.gridAttachments)
        Prism.Invoke(Me.grpAttachments, CType(EmbeddedData.ReadInt32(93336), System.Windows.Forms.DockStyle))
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(93340), EmbeddedData.ReadInt32(93344))
        SharedHolder058.Invoke(Me.grpAttachments, pointValue)
        InstanceHolder57.Invoke(Me.grpAttachments, StringTable.GetString(28062))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(93348), EmbeddedData.ReadInt32(93352))
        TasselHolder.Invoke(Me.grpAttachments, sizeValue)
        InstanceHolder732.Invoke(Me.grpAttachments, EmbeddedData.ReadInt32(93356))
        XenonHolder.Invoke(Me.grpAttachments, StringTable.GetString(390887))
        ' 
        ' gridAttachments
        ' 
        GridDockSetter.Invoke(Me.gridAttachments, CType(EmbeddedData.ReadInt32(93360), System.Windows.Forms.DockStyle))
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(93364), EmbeddedData.ReadInt32(93368))
        SharedHolder058.Invoke(Me.gridAttachments, pointValue)
        SharedHolder140.Invoke(Me.gridAttachments, Me.gridViewAttachments)
        InstanceHolder57.Invoke(Me.gridAttachments, StringTable.GetString(390950))
        repositoryItems = RepositoryItemArrayFactory.CreateRepositoryItems(EmbeddedData.ReadInt32(93372))
        repositoryItems(EmbeddedData.ReadInt32(93376)) = Me.repoPictureAttachment
        SharedHolder94.Invoke(RepositoryItemsGetter.Invoke(Me.gridAttachments), repositoryItems)
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(93380), EmbeddedData.ReadInt32(93384))
        TasselHolder.Invoke(Me.gridAttachments, sizeValue)
        InstanceHolder732.Invoke(Me.gridAttachments, EmbeddedData.ReadInt32(93388))
        views = BaseViewArrayFactory.CreateArray(EmbeddedData.ReadInt32(93392))
        views(EmbeddedData.ReadInt32(93396)) = Me.gridViewAttachments
        ReefHolder.Invoke(ProtectedHolder148.Invoke(Me.gridAttachments), views)
        ' 
        ' gridViewAttachments
        ' 
        ProtectedHolder139.Invoke(SlotHolder096.Invoke(SessionHost.Invoke(SingletonHolder52.Invoke(Me.gridViewAttachments))), EmbeddedData.ReadInt32(93400) <> 0)
        IconSets.Invoke(InstanceHolder342.Invoke(SessionHost.Invoke(SingletonHolder52.Invoke(Me.gridViewAttachments))), CType(EmbeddedData.ReadInt32(93404), DevExpress.Utils.WordWrap))
        Tansy.Invoke(Me.gridViewAttachments, EmbeddedData.ReadInt32(93408))
        columns = GridColumnArrayFactory.CreateArray(EmbeddedData.ReadInt32(93412))
        columns(EmbeddedData.ReadInt32(93416)) = Me.colAttachment1
        columns(EmbeddedData.ReadInt32(93420)) = Me.colAttachment2
        columns(EmbeddedData.ReadInt32(93424)) = Me.colAttachment3
        columns(EmbeddedData.ReadInt32(93428)) = Me.colAttachment4
        columns(EmbeddedData.ReadInt32(93432)) = Me.colAttachment5
        columns(EmbeddedData.ReadInt32(93436)) = Me.colAttachment6
        CopyCounters.Invoke(ColumnCollectionGetter.Invoke(Me.gridViewAttachments), columns)
        InstanceHolder632.Invoke(Me.gridViewAttachments, Me.gridAttachments)
        TypeHolder100.Invoke(Me.gridViewAttachments, StringTable.GetString(390977))
        CellValueBinder.Invoke(SlotHolder054.Invoke(Me.gridViewAttachments), EmbeddedData.ReadInt32(93440) <> 0)
        ColorHost.Invoke(SharedHolder1112.Invoke(Me.gridViewAttachments), EmbeddedData.ReadInt32(93444) <> 0)
        SharedHolder093.Invoke(Me.gridViewAttachments, EmbeddedData.ReadInt32(93448))
        ' 
        ' colAttachment1
        ' 
        Velvet.Invoke(Me.colAttachment1, StringTable.GetString(20649))
        RegionHost.Invoke(Me.colAttachment1, StringTable.GetString(85702))
        Outcrop.Invoke(Me.colAttachment1, StringTable.GetString(391012))
        ProtectedInstanceHolder040.Invoke(DefaultFonts.Invoke(Me.colAttachment1), EmbeddedData.ReadInt32(93452) <> 0)
        ' 
        ' colAttachment2
        ' 
        Velvet.Invoke(Me.colAttachment2, StringTable.GetString(20593))
        RegionHost.Invoke(Me.colAttachment2, StringTable.GetString(20593))
        Outcrop.Invoke(Me.colAttachment2, StringTable.GetString(391037))
        SharedHolder144.Invoke(Me.colAttachment2, EmbeddedData.ReadInt32(93456) <> 0)
        ColumnFlagSetter.Invoke(Me.colAttachment2, EmbeddedData.ReadInt32(93460))
        ColumnHeight.Invoke(Me.colAttachment2, EmbeddedData.ReadInt32(93464))
        ' 
        ' colAttachment3
        ' 
        Velvet.Invoke(Me.colAttachment3, StringTable.GetString(391062))
        RegionHost.Invoke(Me.colAttachment3, StringTable.GetString(20632))
        Outcrop.Invoke(Me.colAttachment3, StringTable.GetString(391129))
        SharedHolder144.Invoke(Me.colAttachment3, EmbeddedData.ReadInt32(93468) <> 0)
        ColumnFlagSetter.Invoke(Me.colAttachment3, EmbeddedData.ReadInt32(93472))
        ColumnHeight.Invoke(Me.colAttachment3, EmbeddedData.ReadInt32(93476))
        ' 
        ' colAttachment4
        ' 
        Velvet.Invoke(Me.colAttachment4, StringTable.GetString(48433))
        RegionHost.Invoke(Me.colAttachment4, StringTable.GetString(48433))
        Outcrop.Invoke(Me.colAttachment4, StringTable.GetString(391154))
        SharedHolder144.Invoke(Me.colAttachment4, EmbeddedData.ReadInt32(93480) <> 0)
        ColumnFlagSetter.Invoke(Me.colAttachment4, EmbeddedData.ReadInt32(93484))
        ColumnHeight.Invoke(Me.colAttachment4, EmbeddedData.ReadInt32(93488))
        ' 
        ' colAttachment5
        ' 
        Velvet.Invoke(Me.colAttachment5, StringTable.GetString(367301))
        ProtectedInstanceHolder016.Invoke(Me.colAttachment5, Me.repoPictureAttachment)
        RegionHost.Invoke(Me.colAttachment5, StringTable.GetString(85717))
        Outcrop.Invoke(Me.colAttachment5, StringTable.GetString(391181))
        UnboundTypeSetter.Invoke(Me.colAttachment5, CType(EmbeddedData.ReadInt32(93492), DevExpress.Data.UnboundColumnType))
        SharedHolder144.Invoke(Me.colAttachment5, EmbeddedData.ReadInt32(93496) <> 0)
        ColumnFlagSetter.Invoke(Me.colAttachment5, EmbeddedData.ReadInt32(93500))
        ' 
        ' repoPictureAttachment
        ' 
        InstanceHolder94.Invoke(Me.repoPictureAttachment, StringTable.GetString(391206))
        ProtectedInstanceHolder064.Invoke(Me.repoPictureAttachment, StringTable.GetString(96991))
        PhotoHolder006.Invoke(Me.repoPictureAttachment, EmbeddedData.ReadInt32(93504) <> 0)
        BufferPoolHost.Invoke(Me.repoPictureAttachment, EmbeddedData.ReadInt32(93508) <> 0)
        PhotoHolder069.Invoke(Me.repoPictureAttachment, CType(EmbeddedData.ReadInt32(93512), DevExpress.XtraEditors.Controls.PictureSizeMode))
        ' 
        ' colAttachment6
        ' 
        Velvet.Invoke(Me.colAttachment6, StringTable.GetString(391275))
        RegionHost.Invoke(Me.colAttachment6, StringTable.GetString(85543))
        Outcrop.Invoke(Me.colAttachment6, StringTable.GetString(391310))
        SharedHolder144.Invoke(Me.colAttachment6, EmbeddedData.ReadInt32(93516) <> 0)
        ColumnFlagSetter.Invoke(Me.colAttachment6, EmbeddedData.ReadInt32(93520))
        ColumnHeight.Invoke(Me.colAttachment6, EmbeddedData.ReadInt32(93524))
        ' 
        ' gridDetails
        ' 
        GridDockSetter.Invoke(Me.gridDetails, CType(EmbeddedData.ReadInt32(93528), System.Windows.Forms.DockStyle))
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(93532), EmbeddedData.ReadInt32(93536))
        SharedHolder058.Invoke(Me.gridDetails, pointValue)
        SharedHolder140.Invoke(Me.gridDetails, Me.gridViewDetails)
        InstanceHolder57.Invoke(Me.gridDetails, StringTable.GetString(391335))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(93540), EmbeddedData.ReadInt32(93544))
        TasselHolder.Invoke(Me.gridDetails, sizeValue)
        InstanceHolder732.Invoke(Me.gridDetails, EmbeddedData.ReadInt32(93548))
        views = BaseViewArrayFactory.CreateArray(EmbeddedData.ReadInt32(93552))
        views(EmbeddedData.ReadInt32(93556)) = Me.gridViewDetails
        views(EmbeddedData.ReadInt32(93560)) = Me.gridViewDetailsAlt
        ReefHolder.Invoke(ProtectedHolder148.Invoke(Me.gridDetails), views)
        ProtectedHolder125.Invoke(Me.gridDetails, EmbeddedData.ReadInt32(93564) <> 0)
        ' 
        ' gridViewDetails
        ' 
        columns = GridColumnArrayFactory.CreateArray(EmbeddedData.ReadInt32(93568))
        columns(EmbeddedData.ReadInt32(93572)) = Me.colDetail1
        columns(EmbeddedData.ReadInt32(93576)) = Me.colDetail2
        columns(EmbeddedData.ReadInt32(93580)) = Me.colDetail3
        CopyCounters.Invoke(ColumnCollectionGetter.Invoke(Me.gridViewDetails), columns)
        InstanceHolder632.Invoke(Me.gridViewDetails, Me.gridDetails)
        TypeHolder100.Invoke(Me.gridViewDetails, StringTable.GetString(391380))
        PhotoHolder034.Invoke(SlotHolder054.Invoke(Me.gridViewDetails), EmbeddedData.ReadInt32(93584) <> 0)
        InstanceHolder273.Invoke(FocusRings.Invoke(Me.gridViewDetails), EmbeddedData.ReadInt32(93588) <> 0)
        ColorHost.Invoke(SharedHolder1112.Invoke(Me.gridViewDetails), EmbeddedData.ReadInt32(93592) <> 0)
        GridOptionsViewFlagSetter.Invoke(SharedHolder1112.Invoke(Me.gridViewDetails), EmbeddedData.ReadInt32(93596) <> 0)
        CanvasBounds.Invoke(Me.gridViewDetails, StringTable.GetString(21740))
        ' 
        ' colDetail1
        ' 
        Velvet.Invoke(Me.colDetail1, StringTable.GetString(20593))
        RegionHost.Invoke(Me.colDetail1, StringTable.GetString(20593))
        Outcrop.Invoke(Me.colDetail1, StringTable.GetString(391419))
        SharedHolder144.Invoke(Me.colDetail1, EmbeddedData.ReadInt32(93600) <> 0)
        ColumnFlagSetter.Invoke(Me.colDetail1, EmbeddedData.ReadInt32(93604))
        ' 
        ' colDetail2
        ' 
        Velvet.Invoke(Me.colDetail2, StringTable.GetString(25916))
        RegionHost.Invoke(Me.colDetail2, StringTable.GetString(20632))
        Outcrop.Invoke(Me.colDetail2, StringTable.GetString(391444))
        SharedHolder144.Invoke(Me.colDetail2, EmbeddedData.ReadInt32(93608) <> 0)
        ColumnFlagSetter.Invoke(Me.colDetail2, EmbeddedData.ReadInt32(93612))
        ' 
        ' colDetail3
        ' 
        Velvet.Invoke(Me.colDetail3, StringTable.GetString(60493))
        RegionHost.Invoke(Me.colDetail3, StringTable.GetString(60493))
        Outcrop.Invoke(Me.colDetail3, StringTable.GetString(391469))
        SharedHolder144.Invoke(Me.colDetail3, EmbeddedData.ReadInt32(93616) <> 0)
        ColumnFlagSetter.Invoke(Me.colDetail3, EmbeddedData.ReadInt32(93620))
        ' 
        ' gridViewDetailsAlt
        ' 
        InstanceHolder632.Invoke(Me.gridViewDetailsAlt, Me.gridDetails)
        TypeHolder100.Invoke(Me.gridViewDetailsAlt, StringTable.GetString(391494))
        ' 
        ' gridMain
        ' 
        GridDockSetter.Invoke(Me.gridMain, CType(EmbeddedData.ReadInt32(93624), System.Windows.Forms.DockStyle))
        SlotHolder097.Create(pointValue, EmbeddedData.ReadInt32(93628), EmbeddedData.ReadInt32(93632))
        SharedHolder058.Invoke(Me.gridMain, pointValue)
        SharedHolder140.Invoke(Me.gridMain, Me.gridViewMain)
        InstanceHolder57.Invoke(Me.gridMain, StringTable.GetString(349147))
        repositoryItems = RepositoryItemArrayFactory.CreateRepositoryItems(EmbeddedData.ReadInt32(93636))
        repositoryItems(EmbeddedData.ReadInt32(93640)) = Me.repoPictureMain
        SharedHolder94.Invoke(RepositoryItemsGetter.Invoke(Me.gridMain), repositoryItems)
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(93644), EmbeddedData.ReadInt32(93648))
        TasselHolder.Invoke(Me.gridMain, sizeValue)
        InstanceHolder732.Invoke(Me.gridMain, EmbeddedData.ReadInt32(93652))
        views = BaseViewArrayFactory.CreateArray(EmbeddedData.ReadInt32(93656))
        views(EmbeddedData.ReadInt32(93660)) = Me.gridViewMain
        ReefHolder.Invoke(ProtectedHolder148.Invoke(Me.gridMain), views)
        ' 
        ' gridViewMain
        ' 
        ProtectedHolder139.Invoke(SlotHolder096.Invoke(SessionHost.Invoke(SingletonHolder52.Invoke(Me.gridViewMain))), EmbeddedData.ReadInt32(93664) <> 0)
        IconSets.Invoke(InstanceHolder342.Invoke(SessionHost.Invoke(SingletonHolder52.Invoke(Me.gridViewMain))), CType(EmbeddedData.ReadInt32(93668), DevExpress.Utils.WordWrap))
        ProtectedHolder139.Invoke(SlotHolder096.Invoke(ProtectedHolder64.Invoke(SingletonHolder52.Invoke(Me.gridViewMain))), EmbeddedData.ReadInt32(93672) <> 0)
        IconSets.Invoke(InstanceHolder342.Invoke(ProtectedHolder64.Invoke(SingletonHolder52.Invoke(Me.gridViewMain))), CType(EmbeddedData.ReadInt32(93676), DevExpress.Utils.WordWrap))
        Tansy.Invoke(Me.gridViewMain, EmbeddedData.ReadInt32(93680))
        columns = GridColumnArrayFactory.CreateArray(EmbeddedData.ReadInt32(93684))
        columns(EmbeddedData.ReadInt32(93688)) = Me.colMain1
        columns(EmbeddedData.ReadInt32(93692)) = Me.colMain2
        columns(EmbeddedData.ReadInt32(93696)) = Me.colMain3
        columns(EmbeddedData.ReadInt32(93700)) = Me.colMain4
        columns(EmbeddedData.ReadInt32(93704)) = Me.colMain5
        columns(EmbeddedData.ReadInt32(93708)) = Me.colMain6
        columns(EmbeddedData.ReadInt32(93712)) = Me.colMain7
        columns(EmbeddedData.ReadInt32(93716)) = Me.colMain8
        columns(EmbeddedData.ReadInt32(93720)) = Me.colMain9
        columns(EmbeddedData.ReadInt32(93724)) = Me.colMain10
        columns(EmbeddedData.ReadInt32(93728)) = Me.colMain11
        columns(EmbeddedData.ReadInt32(93732)) = Me.colMain12
        columns(EmbeddedData.ReadInt32(93736)) = Me.colMain13
        CopyCounters.Invoke(ColumnCollectionGetter.Invoke(Me.gridViewMain), columns)
        ProtectedInstanceHolder086.Invoke(formatRule1, Me.colMain1)
        SharedHolder122.Invoke(formatRule1, StringTable.GetString(112027))
        InstanceHolder743.Invoke(SlotHolder029.Invoke(ruleExpression1), TypeHolder85.Create(EmbeddedData.ReadInt32(93740), EmbeddedData.ReadInt32(93744), EmbeddedData.ReadInt32(93748)))
        ImportHost.Invoke(EditorPropertyAccessor.Invoke(SlotHolder029.Invoke(ruleExpression1)), EmbeddedData.ReadInt32(93752) <> 0)
        CinderHolder.Invoke(ruleExpression1, StringTable.GetString(344214))
        PhotoHolder146.Invoke(formatRule1, ruleExpression1)
        Gully.Invoke(formatRule2, EmbeddedData.ReadInt32(93756) <> 0)
        ProtectedInstanceHolder086.Invoke(formatRule2, Me.colMain10)
        SharedHolder122.Invoke(formatRule2, StringTable.GetString(391513))
        InstanceHolder743.Invoke(SlotHolder029.Invoke(ruleExpression2), TypeHolder85.Create(EmbeddedData.ReadInt32(93760), EmbeddedData.ReadInt32(93764), EmbeddedData.ReadInt32(93768)))
        ImportHost.Invoke(EditorPropertyAccessor.Invoke(SlotHolder029.Invoke(ruleExpression2)), EmbeddedData.ReadInt32(93772) <> 0)
        CinderHolder.Invoke(ruleExpression2, StringTable.GetString(391548))
        PhotoHolder146.Invoke(formatRule2, ruleExpression2)
        InstanceHolder125.Invoke(SharedHolder147.Invoke(Me.gridViewMain), formatRule1)
        InstanceHolder125.Invoke(SharedHolder147.Invoke(Me.gridViewMain), formatRule2)
        InstanceHolder632.Invoke(Me.gridViewMain, Me.gridMain)
        summaryItems = GridSummaryItemArrayFactory.CreateArray(EmbeddedData.ReadInt32(93776))
        summaryItems(EmbeddedData.ReadInt32(93780)) = Dogwood.Create(CType(EmbeddedData.ReadInt32(93784), DevExpress.Data.SummaryItemType), StringTable.GetString(16747), Me.colMain2, StringTable.GetString(349637))
        InstanceHolder404.Invoke(PhotoHolder099.Invoke(Me.gridViewMain), summaryItems)
        SlotHolder076.Invoke(Me.gridViewMain, CType(EmbeddedData.ReadInt32(93788), DevExpress.XtraGrid.Views.Base.ScrollVisibility))
        TypeHolder100.Invoke(Me.gridViewMain, StringTable.GetString(391589))
        SlotHolder148.Invoke(FocusRings.Invoke(Me.gridViewMain), EmbeddedData.ReadInt32(93792) <> 0)
        AvatarCaches.Invoke(LayoutOptionsGetter.Invoke(Me.gridViewMain), StringTable.GetString(391612))
        SharedInstanceHolder068.Invoke(TypeHolder17.Invoke(Me.gridViewMain), EmbeddedData.ReadInt32(93796) <> 0)
        InstanceHolder362.Invoke(SharedHolder1112.Invoke(Me.gridViewMain), EmbeddedData.ReadInt32(93800) <> 0)
        ColorHost.Invoke(SharedHolder1112.Invoke(Me.gridViewMain), EmbeddedData.ReadInt32(93804) <> 0)
        GridOptionsViewFlagSetter.Invoke(SharedHolder1112.Invoke(Me.gridViewMain), EmbeddedData.ReadInt32(93808) <> 0)
        SharedHolder093.Invoke(Me.gridViewMain, EmbeddedData.ReadInt32(93812))
        CanvasBounds.Invoke(Me.gridViewMain, StringTable.GetString(13977))
        SharedHolder29.Invoke(Me.gridViewMain, EmbeddedData.ReadInt32(93816))
        ' 
        ' colMain2
        ' 
        Velvet.Invoke(Me.colMain2, StringTable.GetString(16732))
        RegionHost.Invoke(Me.colMain2, StringTable.GetString(16747))
        Outcrop.Invoke(Me.colMain2, StringTable.GetString(16760))
        ColumnVisibility.Invoke(DefaultFonts.Invoke(Me.colMain2), EmbeddedData.ReadInt32(93820) <> 0)
        summaryItems = GridSummaryItemArrayFactory.CreateArray(EmbeddedData.ReadInt32(93824))
        summaryItems(EmbeddedData.ReadInt32(93828)) = Upland.Create(CType(EmbeddedData.ReadInt32(93832), DevExpress.Data.SummaryItemType), StringTable.GetString(16747), StringTable.GetString(349637))
        InstanceHolder404.Invoke(InstanceHolder130.Invoke(Me.colMain2), summaryItems)
        SharedHolder144.Invoke(Me.colMain2, EmbeddedData.ReadInt32(93836) <> 0)
        ColumnFlagSetter.Invoke(Me.colMain2, EmbeddedData.ReadInt32(93840))
        ColumnHeight.Invoke(Me.colMain2, EmbeddedData.ReadInt32(93844))
        ' 
        ' colMain3
        ' 
        Velvet.Invoke(Me.colMain3, StringTable.GetString(31216))
        RegionHost.Invoke(Me.colMain3, StringTable.GetString(35404))
        Outcrop.Invoke(Me.colMain3, StringTable.GetString(16827))
        ColumnVisibility.Invoke(DefaultFonts.Invoke(Me.colMain3), EmbeddedData.ReadInt32(93848) <> 0)
        SharedHolder144.Invoke(Me.colMain3, EmbeddedData.ReadInt32(93852) <> 0)
        ColumnFlagSetter.Invoke(Me.colMain3, EmbeddedData.ReadInt32(93856))
        ColumnHeight.Invoke(Me.colMain3, EmbeddedData.ReadInt32(93860))
        ' 
        ' colMain4
        ' 
        Velvet.Invoke(Me.colMain4, StringTable.GetString(16783))
        RegionHost.Invoke(Me.colMain4, StringTable.GetString(16806))
        Outcrop.Invoke(Me.colMain4, StringTable.GetString(16888))
        ColumnVisibility.Invoke(DefaultFonts.Invoke(Me.colMain4), EmbeddedData.ReadInt32(93864) <> 0)
        SharedHolder144.Invoke(Me.colMain4, EmbeddedData.ReadInt32(93868) <> 0)
        ColumnFlagSetter.Invoke(Me.colMain4, EmbeddedData.ReadInt32(93872))
        ColumnHeight.Invoke(Me.colMain4, EmbeddedData.ReadInt32(93876))
        ' 
        ' colMain5
        ' 
        Velvet.Invoke(Me.colMain5, StringTable.GetString(16850))
        RegionHost.Invoke(Me.colMain5, StringTable.GetString(16869))
        Outcrop.Invoke(Me.colMain5, StringTable.GetString(16955))
        ColumnVisibility.Invoke(DefaultFonts.Invoke(Me.colMain5), EmbeddedData.ReadInt32(93880) <> 0)
        SharedHolder144.Invoke(Me.colMain5, EmbeddedData.ReadInt32(93884) <> 0)
        ColumnFlagSetter.Invoke(Me.colMain5, EmbeddedData.ReadInt32(93888))
        ColumnHeight.Invoke(Me.colMain5, EmbeddedData.ReadInt32(93892))
        ' 
        ' colMain6
        ' 
        Velvet.Invoke(Me.colMain6, StringTable.GetString(60684))
        RegionHost.Invoke(Me.colMain6, StringTable.GetString(79436))
        Outcrop.Invoke(Me.colMain6, StringTable.GetString(25933))
        ColumnVisibility.Invoke(DefaultFonts.Invoke(Me.colMain6), EmbeddedData.ReadInt32(93896) <> 0)
        SharedHolder144.Invoke(Me.colMain6, EmbeddedData.ReadInt32(93900) <> 0)
        ColumnFlagSetter.Invoke(Me.colMain6, EmbeddedData.ReadInt32(93904))
        ColumnHeight.Invoke(Me.colMain6, EmbeddedData.ReadInt32(93908))
        ' 
        ' colMain7
        ' 
        Velvet.Invoke(Me.colMain7, StringTable.GetString(391629))
        RegionHost.Invoke(Me.colMain7, StringTable.GetString(60493))
        Outcrop.Invoke(Me.colMain7, StringTable.GetString(26014))
        ColumnVisibility.Invoke(DefaultFonts.Invoke(Me.colMain7), EmbeddedData.ReadInt32(93912) <> 0)
        SharedHolder144.Invoke(Me.colMain7, EmbeddedData.ReadInt32(93916) <> 0)
        ColumnFlagSetter.Invoke(Me.colMain7, EmbeddedData.ReadInt32(93920))
        ColumnHeight.Invoke(Me.colMain7, EmbeddedData.ReadInt32(93924))
        ' 
        ' colMain8
        ' 
        Velvet.Invoke(Me.colMain8, StringTable.GetString(48433))
        RegionHost.Invoke(Me.colMain8, StringTable.GetString(48433))
        Outcrop.Invoke(Me.colMain8, StringTable.GetString(30119))
        ColumnVisibility.Invoke(DefaultFonts.Invoke(Me.colMain8), EmbeddedData.ReadInt32(93928) <> 0)
        SharedHolder144.Invoke(Me.colMain8, EmbeddedData.ReadInt32(93932) <> 0)
        ColumnFlagSetter.Invoke(Me.colMain8, EmbeddedData.ReadInt32(93936))
        ColumnHeight.Invoke(Me.colMain8, EmbeddedData.ReadInt32(93940))
        ' 
        ' colMain9
        ' 
        Velvet.Invoke(Me.colMain9, StringTable.GetString(16911))
        RegionHost.Invoke(Me.colMain9, StringTable.GetString(16934))
        Outcrop.Invoke(Me.colMain9, StringTable.GetString(26645))
        ColumnVisibility.Invoke(DefaultFonts.Invoke(Me.colMain9), EmbeddedData.ReadInt32(93944) <> 0)
        SharedHolder144.Invoke(Me.colMain9, EmbeddedData.ReadInt32(93948) <> 0)
        ColumnFlagSetter.Invoke(Me.colMain9, EmbeddedData.ReadInt32(93952))
        ColumnHeight.Invoke(Me.colMain9, EmbeddedData.ReadInt32(93956))
        ' 
        ' colMain11
        ' 
        Velvet.Invoke(Me.colMain11, StringTable.GetString(367301))
        ProtectedInstanceHolder016.Invoke(Me.colMain11, Me.repoPictureMain)
        RegionHost.Invoke(Me.colMain11, StringTable.GetString(85717))
        Outcrop.Invoke(Me.colMain11, StringTable.GetString(391652))
        SharedHolder144.Invoke(Me.colMain11, EmbeddedData.ReadInt32(93960) <> 0)
        ColumnFlagSetter.Invoke(Me.colMain11, EmbeddedData.ReadInt32(93964))
        ' 
        ' repoPictureMain
        ' 
        InstanceHolder94.Invoke(Me.repoPictureMain, StringTable.GetString(367864))
        ProtectedInstanceHolder064.Invoke(Me.repoPictureMain, StringTable.GetString(96991))
        PhotoHolder069.Invoke(Me.repoPictureMain, CType(EmbeddedData.ReadInt32(93968), DevExpress.XtraEditors.Controls.PictureSizeMode))
        ' 
        ' colMain12
        ' 
        Velvet.Invoke(Me.colMain12, StringTable.GetString(391681))
        RegionHost.Invoke(Me.colMain12, StringTable.GetString(77814))
        Outcrop.Invoke(Me.colMain12, StringTable.GetString(26706))
        ColumnVisibility.Invoke(DefaultFonts.Invoke(Me.colMain12), EmbeddedData.ReadInt32(93972) <> 0)
        SharedHolder144.Invoke(Me.colMain12, EmbeddedData.ReadInt32(93976) <> 0)
        ColumnFlagSetter.Invoke(Me.colMain12, EmbeddedData.ReadInt32(93980))
        ' 
        ' colMain13
        ' 
        Velvet.Invoke(Me.colMain13, StringTable.GetString(391748))
        RegionHost.Invoke(Me.colMain13, StringTable.GetString(77742))
        Outcrop.Invoke(Me.colMain13, StringTable.GetString(26776))
        ColumnVisibility.Invoke(DefaultFonts.Invoke(Me.colMain13), EmbeddedData.ReadInt32(93984) <> 0)
        SharedHolder144.Invoke(Me.colMain13, EmbeddedData.ReadInt32(93988) <> 0)
        ColumnFlagSetter.Invoke(Me.colMain13, EmbeddedData.ReadInt32(93992))
        ' 
        ' contextMenuMain
        ' 
        menuItems = ToolStripItemArrayFactory.CreateArray(EmbeddedData.ReadInt32(93996))
        menuItems(EmbeddedData.ReadInt32(94000)) = Me.menuItem1
        menuItems(EmbeddedData.ReadInt32(94004)) = Me.menuItem2
        SlateHolder.Invoke(ToolStripItemsProvider.Invoke(Me.contextMenuMain), menuItems)
        InstanceHolder57.Invoke(Me.contextMenuMain, StringTable.GetString(33436))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(94008), EmbeddedData.ReadInt32(94012))
        TasselHolder.Invoke(Me.contextMenuMain, sizeValue)
        ' 
        ' menuItem1
        ' 
        ProtectedHolder24.Invoke(Me.menuItem1, StringTable.GetString(386020))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(94016), EmbeddedData.ReadInt32(94020))
        ProtectedHolder93.Invoke(Me.menuItem1, sizeValue)
        SlotHolder064.Invoke(Me.menuItem1, StringTable.GetString(386045))
        ' 
        ' menuItem2
        ' 
        ProtectedHolder24.Invoke(Me.menuItem2, StringTable.GetString(386078))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(94024), EmbeddedData.ReadInt32(94028))
        ProtectedHolder93.Invoke(Me.menuItem2, sizeValue)
        SlotHolder064.Invoke(Me.menuItem2, StringTable.GetString(386105))
        ' 
        ' DataEntryForm4
        ' 
        SharedInstanceHolder095.Create(scaleDimensions, EmbeddedData.ReadSingle(94032), EmbeddedData.ReadSingle(94036))
        ProtectedInstanceHolder005.Invoke(Me, scaleDimensions)
        ImpellerHolder.Invoke(Me, CType(EmbeddedData.ReadInt32(94040), System.Windows.Forms.AutoScaleMode))
        TypeHolder02.Create(sizeValue, EmbeddedData.ReadInt32(94044), EmbeddedData.ReadInt32(94048))
        PhotoHolder028.Invoke(Me, sizeValue)
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me), Me.gridMain)
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me), Me.dockPanelAttachments)
        ProtectedInstanceHolder069.Invoke(SharedHolder63.Invoke(Me), Me.dockPanelFilter)
        InstanceHolder57.Invoke(Me, StringTable.GetString(22554))
        SlotHolder008.Invoke(Me, StringTable.GetString(22513))
        InstanceHolder164.Invoke(Gorse.Invoke(Me.cboFilter))
        InstanceHolder164.Invoke(Me.dockManager)
        EnabledSetter.Invoke(Me.dockPanelFilter, EmbeddedData.ReadInt32(94052) <> 0)
        EnabledSetter.Invoke(Me.dockPanelFilterContainer, EmbeddedData.ReadInt32(94056) <> 0)
        InstanceHolder083.Invoke(Me.dockPanelFilterContainer)
        InstanceHolder164.Invoke(SingletonHolder07.Invoke(Me.chkOption))
        InstanceHolder164.Invoke(Gorse.Invoke(Me.cboType))
        EnabledSetter.Invoke(Me.dockPanelAttachments, EmbeddedData.ReadInt32(94060) <> 0)
        EnabledSetter.Invoke(Me.dockPanelAttachmentsContainer, EmbeddedData.ReadInt32(94064) <> 0)
        InstanceHolder164.Invoke(Me.grpAttachments)
        EnabledSetter.Invoke(Me.grpAttachments, EmbeddedData.ReadInt32(94068) <> 0)
        InstanceHolder164.Invoke(Me.gridAttachments)
        InstanceHolder164.Invoke(Me.gridViewAttachments)
        InstanceHolder164.Invoke(Me.repoPictureAttachment)
        InstanceHolder164.Invoke(Me.gridDetails)
        InstanceHolder164.Invoke(Me.gridViewDetails)
        InstanceHolder164.Invoke(Me.gridViewDetailsAlt)
        InstanceHolder164.Invoke(Me.gridMain)
        InstanceHolder164.Invoke(Me.gridViewMain)
        InstanceHolder164.Invoke(Me.repoPictureMain)
        EnabledSetter.Invoke(Me.contextMenuMain, EmbeddedData.ReadInt32(94072) <> 0)
        SharedHolder09.Invoke(Me, EmbeddedData.ReadInt32(94076) <> 0)
        Me.ListComboBox = Me.cboFilter
        Me.CaseTypeLookUp = Me.cboFilter
        Me.PeriodComboBox = Me.cboType
        Me.PeriodSpinEdit = Me.cboType
        Me.DetailCheckEdit = Me.chkOption
        Me.ResetProgressButton = Me.btnReset
        Me.GridViewImalatlar = Me.gridViewAttachments
        Me.DocumentGridView = Me.gridViewAttachments
        Me.MainGrid = Me.gridDetails
        Me.MainGridView = Me.gridViewDetails
        Me.SummaryGrid = Me.gridMain
        Me.SummaryGridView = Me.gridViewMain
        Me.RowPopupMenu = Me.contextMenuMain
        Me.PopupButton1 = Me.menuItem1
        Me.PopupButton2 = Me.menuItem2
        AddHandler Me.Load, AddressOf Me.HandleLoad
        AddHandler Me.Load, AddressOf Me.HandleFormLoad
        AddHandler Me.btnExportExcel.Click, AddressOf Me.ExportToExcel
        AddHandler Me.Shown, AddressOf Me.HandleShown
        AddHandler Me.btnApply.Click, AddressOf Me.OnRefreshClick
        AddHandler Me.btnReset.Click, AddressOf Me.ConfirmAndRefresh
        AddHandler Me.menuItem1.Click, AddressOf Me.OpenDetail
        AddHandler Me.menuItem2.Click, AddressOf Me.ShowEntryDialog
        AddHandler Me.gridViewDetails.PopupMenuShowing, AddressOf Me.OnGridPopupMenuShowing
        AddHandler Me.gridViewDetails.DoubleClick, AddressOf Me.ShowSummaryForm
        AddHandler Me.gridViewAttachments.DoubleClick, AddressOf Me.ShowPreview
        AddHandler Me.gridViewMain.CellValueChanged, AddressOf Me.OnCellValueChanged
    End Sub

    ''' <summary>
    ''' colMain1 and colMain10 are each passed to one of the two format rules that are added to
    ''' gridViewMain.
    ''' </summary>
    Friend WithEvents colMain1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMain10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboFilter As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnExportExcel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblFilter As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' dockManager registers both dockPanelFilter and dockPanelAttachments as its panels.
    ''' </summary>
    Friend WithEvents dockManager As DevExpress.XtraBars.Docking.DockManager
    ''' <summary>
    ''' The container for this panel holds the filter combos, the label, the check box and the
    ''' apply, reset and export buttons.
    ''' </summary>
    Friend WithEvents dockPanelFilter As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents dockPanelFilterContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents chkOption As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnApply As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnReset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblType As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The container for this panel holds grpAttachments, which wraps gridAttachments, and also
    ''' holds gridDetails.
    ''' </summary>
    Friend WithEvents dockPanelAttachments As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents dockPanelAttachmentsContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents grpAttachments As DevExpress.XtraEditors.GroupControl
    Friend WithEvents gridAttachments As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridViewAttachments As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAttachment1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttachment2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttachment3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttachment4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttachment5 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' This picture editor is registered with gridAttachments and assigned to colAttachment5.
    ''' </summary>
    Friend WithEvents repoPictureAttachment As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents colAttachment6 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' gridDetails is given two views, gridViewDetails and gridViewDetailsAlt, and it is the
    ''' control that MainGrid refers to.
    ''' </summary>
    Friend WithEvents gridDetails As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridViewDetails As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDetail1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDetail2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDetail3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gridViewDetailsAlt As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents gridMain As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' gridViewMain gets thirteen columns, both format rules and a summary item on colMain2, and
    ''' the SummaryGridView alias refers to it.
    ''' </summary>
    Friend WithEvents gridViewMain As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMain2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMain3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMain4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMain5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMain6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMain7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMain8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMain9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMain11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents repoPictureMain As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents colMain12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMain13 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' menuItem1 runs OpenDetail and menuItem2 runs ShowEntryDialog.
    ''' </summary>
    Friend WithEvents contextMenuMain As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents menuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents menuItem2 As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Both of these aliases are set to existing combos, CaseTypeLookUp to cboFilter and
    ''' PeriodSpinEdit to cboType.
    ''' </summary>
    Private CaseTypeLookUp, PeriodSpinEdit As DevExpress.XtraEditors.ComboBoxEdit
    Private DetailCheckEdit As DevExpress.XtraEditors.CheckEdit
    Private DocumentGridView, SummaryGridView As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' SummaryGrid refers to gridMain and not to gridDetails.
    ''' </summary>
    Private SummaryGrid As DevExpress.XtraGrid.GridControl
    Private RowPopupMenu As System.Windows.Forms.ContextMenuStrip
    Private PopupButton1, PopupButton2 As System.Windows.Forms.ToolStripMenuItem
End Class
