Partial Public NotInheritable Class GridForm2
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough>
    Private Sub InitializeComponent()
        Dim ruleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = Nothing
        Dim ruleExpression2 As DevExpress.XtraEditors.FormatConditionRuleExpression = Nothing
        Dim ruleExpression3 As DevExpress.XtraEditors.FormatConditionRuleExpression = Nothing
        Dim ruleExpression4 As DevExpress.XtraEditors.FormatConditionRuleExpression = Nothing
        Dim formatRule1 As DevExpress.XtraGrid.GridFormatRule = Nothing
        Dim formatRule2 As DevExpress.XtraGrid.GridFormatRule = Nothing
        Dim formatRule3 As DevExpress.XtraGrid.GridFormatRule = Nothing
        Dim formatRule4 As DevExpress.XtraGrid.GridFormatRule = Nothing
        Dim resources As System.ComponentModel.ComponentResourceManager = Nothing
        Dim summaryItems As DevExpress.XtraGrid.GridSummaryItem()
        Dim controlLocation As System.Drawing.Point
        Dim repositoryItems As DevExpress.XtraEditors.Repository.RepositoryItem()
        Dim controlSize As System.Drawing.Size
        Dim views As DevExpress.XtraGrid.Views.Base.BaseView()
        Dim columns As DevExpress.XtraGrid.Columns.GridColumn()
        Dim viewBounds As System.Drawing.Rectangle
        Dim toolStripItems As System.Windows.Forms.ToolStripItem()
        Dim scaleDimensions As System.Drawing.SizeF
        Try
            Me.components = SlotHolder010.Create()
            resources = SharedHolder154.Create(ColumnTypeCatalog.Create(UsedTypeFiveHandles.TypeHandleOfUsedTypeFive()))
            formatRule1 = GridFormatRuleFactory.Create()
            ruleExpression1 = SharedHolder1422.Create()
            formatRule2 = GridFormatRuleFactory.Create()
            ruleExpression2 = SharedHolder1422.Create()
            formatRule3 = GridFormatRuleFactory.Create()
            ruleExpression3 = SharedHolder1422.Create()
            formatRule4 = GridFormatRuleFactory.Create()
            ruleExpression4 = SharedHolder1422.Create()
            Me.GridColumn1 = ScrollSteps.Create()
            Me.GridColumn2 = ScrollSteps.Create()
            Me.GridColumn3 = ScrollSteps.Create()
            Me.GridColumn4 = ScrollSteps.Create()
            Me.GridColumn5 = ScrollSteps.Create()
            Me.GridControl1 = GridControlFactory.Create()
            Me.GridView1 = GridViewFactory.Create()
            Me.GridColumn6 = ScrollSteps.Create()
            Me.GridColumn7 = ScrollSteps.Create()
            Me.GridColumn8 = ScrollSteps.Create()
            Me.GridColumn9 = ScrollSteps.Create()
            Me.GridColumn10 = ScrollSteps.Create()
            Me.GridColumn11 = ScrollSteps.Create()
            Me.GridColumn12 = ScrollSteps.Create()
            Me.GridColumn13 = ScrollSteps.Create()
            Me.GridColumn14 = ScrollSteps.Create()
            Me.GridColumn15 = ScrollSteps.Create()
            Me.GridColumn16 = ScrollSteps.Create()
            Me.GridColumn17 = ScrollSteps.Create()
            Me.GridColumn18 = ScrollSteps.Create()
            Me.GridColumn19 = ScrollSteps.Create()
            Me.GridColumn20 = ScrollSteps.Create()
            Me.GridColumn21 = ScrollSteps.Create()
            Me.GridColumn22 = ScrollSteps.Create()
            Me.GridColumn23 = ScrollSteps.Create()
            Me.GridColumn24 = ScrollSteps.Create()
            Me.GridColumn25 = ScrollSteps.Create()
            Me.GridColumn26 = ScrollSteps.Create()
            Me.GridColumn27 = ScrollSteps.Create()
            Me.GridColumn28 = ScrollSteps.Create()
            Me.GridColumn29 = ScrollSteps.Create()
            Me.GridColumn30 = ScrollSteps.Create()
            Me.RepositoryItemMemoEdit1 = InstanceHolder143.Create()
            Me.SimpleButton1 = SlotHolder084.Create()
            Me.CheckEdit1 = CheckEditDefaults.Create()
            Me.ContextMenuStrip1 = ContextMenuFactory.Create(Me.components)
            Me.ToolStripMenuItem1 = Harbor.Create()
            Me.ToolStripMenuItem2 = Harbor.Create()
            PhotoHolder079.Apply(Me.GridControl1)
            PhotoHolder079.Apply(Me.GridView1)
            PhotoHolder079.Apply(Me.RepositoryItemMemoEdit1)
            PhotoHolder079.Apply(SingletonHolder07.Apply(Me.CheckEdit1))
            SharedInstanceHolder030.Apply(Me.ContextMenuStrip1)
            SharedHolder1473.Apply(Me)
            '
            'GridColumn1
            '
            Velvet.Apply(Me.GridColumn1, StringTable.GetString(348639))
            ImportMappings.Apply(TypeHolder62.Apply(Me.GridColumn1), StringTable.GetString(344363))
            Jetty.Apply(TypeHolder62.Apply(Me.GridColumn1), CType(EmbeddedData.ReadInt32(70264), DevExpress.Utils.FormatType))
            RegionHost.Apply(Me.GridColumn1, StringTable.GetString(348728))
            Outcrop.Apply(Me.GridColumn1, StringTable.GetString(348769))
            ExpressionSetter.Apply(Me.GridColumn1, TypeHolder65.Apply(resources, StringTable.GetString(348830)))
            UnboundTypeSetter.Apply(Me.GridColumn1, CType(EmbeddedData.ReadInt32(70268), DevExpress.Data.UnboundColumnType))
            SharedHolder144.Apply(Me.GridColumn1, EmbeddedData.ReadInt32(70272) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn1, EmbeddedData.ReadInt32(70276))
            ColumnHeight.Apply(Me.GridColumn1, EmbeddedData.ReadInt32(70280))
            '
            'GridColumn2
            '
            Velvet.Apply(Me.GridColumn2, StringTable.GetString(80196))
            RegionHost.Apply(Me.GridColumn2, StringTable.GetString(80177))
            Outcrop.Apply(Me.GridColumn2, StringTable.GetString(348927))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn2), EmbeddedData.ReadInt32(70284) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn2), EmbeddedData.ReadInt32(70288) <> 0)
            SharedHolder144.Apply(Me.GridColumn2, EmbeddedData.ReadInt32(70292) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn2, EmbeddedData.ReadInt32(70296))
            ColumnHeight.Apply(Me.GridColumn2, EmbeddedData.ReadInt32(70300))
            '
            'GridColumn3
            '
            Velvet.Apply(Me.GridColumn3, StringTable.GetString(60738))
            RegionHost.Apply(Me.GridColumn3, StringTable.GetString(79574))
            Outcrop.Apply(Me.GridColumn3, StringTable.GetString(348958))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn3), EmbeddedData.ReadInt32(70304) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn3), EmbeddedData.ReadInt32(70308) <> 0)
            summaryItems = GridSummaryItemArrayFactory.CreateArray(EmbeddedData.ReadInt32(70312))
            summaryItems(EmbeddedData.ReadInt32(70316)) = Upland.Create(CType(EmbeddedData.ReadInt32(70320), DevExpress.Data.SummaryItemType), StringTable.GetString(79574), StringTable.GetString(349001))
            InstanceHolder404.Apply(InstanceHolder130.Apply(Me.GridColumn3), summaryItems)
            SharedHolder144.Apply(Me.GridColumn3, EmbeddedData.ReadInt32(70324) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn3, EmbeddedData.ReadInt32(70328))
            ColumnHeight.Apply(Me.GridColumn3, EmbeddedData.ReadInt32(70332))
            '
            'GridColumn4
            '
            Velvet.Apply(Me.GridColumn4, StringTable.GetString(79251))
            RegionHost.Apply(Me.GridColumn4, StringTable.GetString(79230))
            Outcrop.Apply(Me.GridColumn4, StringTable.GetString(349018))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn4), EmbeddedData.ReadInt32(70336) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn4), EmbeddedData.ReadInt32(70340) <> 0)
            SharedHolder144.Apply(Me.GridColumn4, EmbeddedData.ReadInt32(70344) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn4, EmbeddedData.ReadInt32(70348))
            ColumnHeight.Apply(Me.GridColumn4, EmbeddedData.ReadInt32(70352))
            '
            'GridColumn5
            '
            Velvet.Apply(Me.GridColumn5, StringTable.GetString(349067))
            ImportMappings.Apply(TypeHolder62.Apply(Me.GridColumn5), StringTable.GetString(109506))
            Jetty.Apply(TypeHolder62.Apply(Me.GridColumn5), CType(EmbeddedData.ReadInt32(70356), DevExpress.Utils.FormatType))
            RegionHost.Apply(Me.GridColumn5, StringTable.GetString(345692))
            Outcrop.Apply(Me.GridColumn5, StringTable.GetString(349098))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn5), EmbeddedData.ReadInt32(70360) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn5), EmbeddedData.ReadInt32(70364) <> 0)
            summaryItems = GridSummaryItemArrayFactory.CreateArray(EmbeddedData.ReadInt32(70368))
            summaryItems(EmbeddedData.ReadInt32(70372)) = Upland.Create(CType(EmbeddedData.ReadInt32(70376), DevExpress.Data.SummaryItemType), StringTable.GetString(345692), StringTable.GetString(109506))
            InstanceHolder404.Apply(InstanceHolder130.Apply(Me.GridColumn5), summaryItems)
            SharedHolder144.Apply(Me.GridColumn5, EmbeddedData.ReadInt32(70380) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn5, EmbeddedData.ReadInt32(70384))
            ColumnHeight.Apply(Me.GridColumn5, EmbeddedData.ReadInt32(70388))
            '
            'GridControl1
            '
            SharedInstanceHolder048.Apply(Me.GridControl1, CType(EmbeddedData.ReadInt32(70392), System.Windows.Forms.AnchorStyles))
            SlotHolder097.Create(controlLocation, EmbeddedData.ReadInt32(70396), EmbeddedData.ReadInt32(70400))
            SharedHolder058.Apply(Me.GridControl1, controlLocation)
            SharedHolder140.Apply(Me.GridControl1, Me.GridView1)
            InstanceHolder57.Apply(Me.GridControl1, StringTable.GetString(349147))
            repositoryItems = RepositoryItemArrayFactory.CreateRepositoryItems(EmbeddedData.ReadInt32(70404))
            repositoryItems(EmbeddedData.ReadInt32(70408)) = Me.RepositoryItemMemoEdit1
            SharedHolder94.Apply(RepositoryItemsGetter.Apply(Me.GridControl1), repositoryItems)
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(70412), EmbeddedData.ReadInt32(70416))
            TasselHolder.Apply(Me.GridControl1, controlSize)
            InstanceHolder732.Apply(Me.GridControl1, EmbeddedData.ReadInt32(70420))
            views = BaseViewArrayFactory.CreateArray(EmbeddedData.ReadInt32(70424))
            views(EmbeddedData.ReadInt32(70428)) = Me.GridView1
            ReefHolder.Apply(ProtectedHolder148.Apply(Me.GridControl1), views)
            '
            'GridView1
            '
            ProtectedHolder139.Apply(SlotHolder096.Apply(SessionHost.Apply(SingletonHolder52.Apply(Me.GridView1))), EmbeddedData.ReadInt32(70432) <> 0)
            IconSets.Apply(InstanceHolder342.Apply(SessionHost.Apply(SingletonHolder52.Apply(Me.GridView1))), CType(EmbeddedData.ReadInt32(70436), DevExpress.Utils.WordWrap))
            Tansy.Apply(Me.GridView1, EmbeddedData.ReadInt32(70440))
            columns = GridColumnArrayFactory.CreateArray(EmbeddedData.ReadInt32(70444))
            columns(EmbeddedData.ReadInt32(70448)) = Me.GridColumn6
            columns(EmbeddedData.ReadInt32(70452)) = Me.GridColumn7
            columns(EmbeddedData.ReadInt32(70456)) = Me.GridColumn8
            columns(EmbeddedData.ReadInt32(70460)) = Me.GridColumn9
            columns(EmbeddedData.ReadInt32(70464)) = Me.GridColumn10
            columns(EmbeddedData.ReadInt32(70468)) = Me.GridColumn3
            columns(EmbeddedData.ReadInt32(70472)) = Me.GridColumn2
            columns(EmbeddedData.ReadInt32(70476)) = Me.GridColumn11
            columns(EmbeddedData.ReadInt32(70480)) = Me.GridColumn12
            columns(EmbeddedData.ReadInt32(70484)) = Me.GridColumn4
            columns(EmbeddedData.ReadInt32(70488)) = Me.GridColumn1
            columns(EmbeddedData.ReadInt32(70492)) = Me.GridColumn13
            columns(EmbeddedData.ReadInt32(70496)) = Me.GridColumn14
            columns(EmbeddedData.ReadInt32(70500)) = Me.GridColumn15
            columns(EmbeddedData.ReadInt32(70504)) = Me.GridColumn16
            columns(EmbeddedData.ReadInt32(70508)) = Me.GridColumn17
            columns(EmbeddedData.ReadInt32(70512)) = Me.GridColumn18
            columns(EmbeddedData.ReadInt32(70516)) = Me.GridColumn19
            columns(EmbeddedData.ReadInt32(70520)) = Me.GridColumn20
            columns(EmbeddedData.ReadInt32(70524)) = Me.GridColumn21
            columns(EmbeddedData.ReadInt32(70528)) = Me.GridColumn22
            columns(EmbeddedData.ReadInt32(70532)) = Me.GridColumn23
            columns(EmbeddedData.ReadInt32(70536)) = Me.GridColumn24
            columns(EmbeddedData.ReadInt32(70540)) = Me.GridColumn25
            columns(EmbeddedData.ReadInt32(70544)) = Me.GridColumn26
            columns(EmbeddedData.ReadInt32(70548)) = Me.GridColumn27
            columns(EmbeddedData.ReadInt32(70552)) = Me.GridColumn28
            columns(EmbeddedData.ReadInt32(70556)) = Me.GridColumn29
            columns(EmbeddedData.ReadInt32(70560)) = Me.GridColumn5
            columns(EmbeddedData.ReadInt32(70564)) = Me.GridColumn30
            CopyCounters.Apply(ColumnCollectionGetter.Apply(Me.GridView1), columns)
            RectangleHolder.Create(viewBounds, EmbeddedData.ReadInt32(70568), EmbeddedData.ReadInt32(70572), EmbeddedData.ReadInt32(70576), EmbeddedData.ReadInt32(70580))
            ViewBoundsSetter.Apply(Me.GridView1, viewBounds)
            Gully.Apply(formatRule1, EmbeddedData.ReadInt32(70584) <> 0)
            ProtectedInstanceHolder086.Apply(formatRule1, Me.GridColumn1)
            SharedHolder122.Apply(formatRule1, StringTable.GetString(112027))
            InstanceHolder743.Apply(SlotHolder029.Apply(ruleExpression1), TypeHolder85.Create(EmbeddedData.ReadInt32(70588), EmbeddedData.ReadInt32(70592), EmbeddedData.ReadInt32(70596)))
            ImportHost.Apply(EditorPropertyAccessor.Apply(SlotHolder029.Apply(ruleExpression1)), EmbeddedData.ReadInt32(70600) <> 0)
            CinderHolder.Apply(ruleExpression1, StringTable.GetString(349176))
            PhotoHolder146.Apply(formatRule1, ruleExpression1)
            ProtectedInstanceHolder086.Apply(formatRule2, Me.GridColumn2)
            SharedInstanceHolder096.Apply(formatRule2, Me.GridColumn3)
            SharedHolder122.Apply(formatRule2, StringTable.GetString(112119))
            InstanceHolder743.Apply(SlotHolder029.Apply(ruleExpression2), TypeHolder85.Create(EmbeddedData.ReadInt32(70604), EmbeddedData.ReadInt32(70608), EmbeddedData.ReadInt32(70612)))
            ImportHost.Apply(EditorPropertyAccessor.Apply(SlotHolder029.Apply(ruleExpression2)), EmbeddedData.ReadInt32(70616) <> 0)
            CinderHolder.Apply(ruleExpression2, StringTable.GetString(349229))
            PhotoHolder146.Apply(formatRule2, ruleExpression2)
            ProtectedInstanceHolder086.Apply(formatRule3, Me.GridColumn4)
            SharedHolder122.Apply(formatRule3, StringTable.GetString(349286))
            InstanceHolder743.Apply(SlotHolder029.Apply(ruleExpression3), TypeHolder85.Create(EmbeddedData.ReadInt32(70620), EmbeddedData.ReadInt32(70624), EmbeddedData.ReadInt32(70628)))
            ImportHost.Apply(EditorPropertyAccessor.Apply(SlotHolder029.Apply(ruleExpression3)), EmbeddedData.ReadInt32(70632) <> 0)
            CinderHolder.Apply(ruleExpression3, StringTable.GetString(349301))
            PhotoHolder146.Apply(formatRule3, ruleExpression3)
            ProtectedInstanceHolder086.Apply(formatRule4, Me.GridColumn5)
            SharedHolder122.Apply(formatRule4, StringTable.GetString(349420))
            InstanceHolder743.Apply(SlotHolder029.Apply(ruleExpression4), TypeHolder85.Create(EmbeddedData.ReadInt32(70636), EmbeddedData.ReadInt32(70640), EmbeddedData.ReadInt32(70644)))
            ImportHost.Apply(EditorPropertyAccessor.Apply(SlotHolder029.Apply(ruleExpression4)), EmbeddedData.ReadInt32(70648) <> 0)
            CinderHolder.Apply(ruleExpression4, StringTable.GetString(349435))
            PhotoHolder146.Apply(formatRule4, ruleExpression4)
            InstanceHolder125.Apply(SharedHolder147.Apply(Me.GridView1), formatRule1)
            InstanceHolder125.Apply(SharedHolder147.Apply(Me.GridView1), formatRule2)
            InstanceHolder125.Apply(SharedHolder147.Apply(Me.GridView1), formatRule3)
            InstanceHolder125.Apply(SharedHolder147.Apply(Me.GridView1), formatRule4)
            InstanceHolder632.Apply(Me.GridView1, Me.GridControl1)
            summaryItems = GridSummaryItemArrayFactory.CreateArray(EmbeddedData.ReadInt32(70652))
            summaryItems(EmbeddedData.ReadInt32(70656)) = Dogwood.Create(CType(EmbeddedData.ReadInt32(70660), DevExpress.Data.SummaryItemType), StringTable.GetString(16747), Me.GridColumn6, StringTable.GetString(349637))
            InstanceHolder404.Apply(PhotoHolder099.Apply(Me.GridView1), summaryItems)
            SlotHolder076.Apply(Me.GridView1, CType(EmbeddedData.ReadInt32(70664), DevExpress.XtraGrid.Views.Base.ScrollVisibility))
            TypeHolder100.Apply(Me.GridView1, StringTable.GetString(13958))
            SlotHolder148.Apply(FocusRings.Apply(Me.GridView1), EmbeddedData.ReadInt32(70668) <> 0)
            SharedInstanceHolder068.Apply(TypeHolder17.Apply(Me.GridView1), EmbeddedData.ReadInt32(70672) <> 0)
            MarginDefaults.Apply(SharedHolder1112.Apply(Me.GridView1), EmbeddedData.ReadInt32(70676) <> 0)
            InstanceHolder362.Apply(SharedHolder1112.Apply(Me.GridView1), EmbeddedData.ReadInt32(70680) <> 0)
            ColorHost.Apply(SharedHolder1112.Apply(Me.GridView1), EmbeddedData.ReadInt32(70684) <> 0)
            GridOptionsViewFlagSetter.Apply(SharedHolder1112.Apply(Me.GridView1), EmbeddedData.ReadInt32(70688) <> 0)
            CanvasBounds.Apply(Me.GridView1, StringTable.GetString(4633))
            '
            'GridColumn6
            '
            Velvet.Apply(Me.GridColumn6, StringTable.GetString(16732))
            RegionHost.Apply(Me.GridColumn6, StringTable.GetString(16747))
            Outcrop.Apply(Me.GridColumn6, StringTable.GetString(16760))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn6), EmbeddedData.ReadInt32(70692) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn6), EmbeddedData.ReadInt32(70696) <> 0)
            summaryItems = GridSummaryItemArrayFactory.CreateArray(EmbeddedData.ReadInt32(70700))
            summaryItems(EmbeddedData.ReadInt32(70704)) = Upland.Create(CType(EmbeddedData.ReadInt32(70708), DevExpress.Data.SummaryItemType), StringTable.GetString(16747), StringTable.GetString(349637))
            InstanceHolder404.Apply(InstanceHolder130.Apply(Me.GridColumn6), summaryItems)
            SharedHolder144.Apply(Me.GridColumn6, EmbeddedData.ReadInt32(70712) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn6, EmbeddedData.ReadInt32(70716))
            ColumnHeight.Apply(Me.GridColumn6, EmbeddedData.ReadInt32(70720))
            '
            'GridColumn7
            '
            Velvet.Apply(Me.GridColumn7, StringTable.GetString(31216))
            RegionHost.Apply(Me.GridColumn7, StringTable.GetString(349644))
            Outcrop.Apply(Me.GridColumn7, StringTable.GetString(16827))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn7), EmbeddedData.ReadInt32(70724) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn7), EmbeddedData.ReadInt32(70728) <> 0)
            SharedHolder144.Apply(Me.GridColumn7, EmbeddedData.ReadInt32(70732) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn7, EmbeddedData.ReadInt32(70736))
            ColumnHeight.Apply(Me.GridColumn7, EmbeddedData.ReadInt32(70740))
            '
            'GridColumn8
            '
            Velvet.Apply(Me.GridColumn8, StringTable.GetString(16911))
            RegionHost.Apply(Me.GridColumn8, StringTable.GetString(16934))
            Outcrop.Apply(Me.GridColumn8, StringTable.GetString(26645))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn8), EmbeddedData.ReadInt32(70744) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn8), EmbeddedData.ReadInt32(70748) <> 0)
            SharedHolder144.Apply(Me.GridColumn8, EmbeddedData.ReadInt32(70752) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn8, EmbeddedData.ReadInt32(70756))
            ColumnHeight.Apply(Me.GridColumn8, EmbeddedData.ReadInt32(70760))
            '
            'GridColumn9
            '
            Velvet.Apply(Me.GridColumn9, StringTable.GetString(16783))
            RegionHost.Apply(Me.GridColumn9, StringTable.GetString(16806))
            Outcrop.Apply(Me.GridColumn9, StringTable.GetString(16888))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn9), EmbeddedData.ReadInt32(70764) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn9), EmbeddedData.ReadInt32(70768) <> 0)
            SharedHolder144.Apply(Me.GridColumn9, EmbeddedData.ReadInt32(70772) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn9, EmbeddedData.ReadInt32(70776))
            ColumnHeight.Apply(Me.GridColumn9, EmbeddedData.ReadInt32(70780))
            '
            'GridColumn10
            '
            Velvet.Apply(Me.GridColumn10, StringTable.GetString(16850))
            RegionHost.Apply(Me.GridColumn10, StringTable.GetString(16869))
            Outcrop.Apply(Me.GridColumn10, StringTable.GetString(16955))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn10), EmbeddedData.ReadInt32(70784) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn10), EmbeddedData.ReadInt32(70788) <> 0)
            SharedHolder144.Apply(Me.GridColumn10, EmbeddedData.ReadInt32(70792) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn10, EmbeddedData.ReadInt32(70796))
            ColumnHeight.Apply(Me.GridColumn10, EmbeddedData.ReadInt32(70800))
            '
            'GridColumn11
            '
            Velvet.Apply(Me.GridColumn11, StringTable.GetString(349663))
            RegionHost.Apply(Me.GridColumn11, StringTable.GetString(349690))
            Outcrop.Apply(Me.GridColumn11, StringTable.GetString(349717))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn11), EmbeddedData.ReadInt32(70804) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn11), EmbeddedData.ReadInt32(70808) <> 0)
            ColumnHeight.Apply(Me.GridColumn11, EmbeddedData.ReadInt32(70812))
            '
            'GridColumn12
            '
            Velvet.Apply(Me.GridColumn12, StringTable.GetString(349764))
            ImportMappings.Apply(TypeHolder62.Apply(Me.GridColumn12), StringTable.GetString(349889))
            Jetty.Apply(TypeHolder62.Apply(Me.GridColumn12), CType(EmbeddedData.ReadInt32(70816), DevExpress.Utils.FormatType))
            RegionHost.Apply(Me.GridColumn12, StringTable.GetString(349902))
            Outcrop.Apply(Me.GridColumn12, StringTable.GetString(350021))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn12), EmbeddedData.ReadInt32(70820) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn12), EmbeddedData.ReadInt32(70824) <> 0)
            ExpressionSetter.Apply(Me.GridColumn12, StringTable.GetString(350106))
            UnboundTypeSetter.Apply(Me.GridColumn12, CType(EmbeddedData.ReadInt32(70828), DevExpress.Data.UnboundColumnType))
            SharedHolder144.Apply(Me.GridColumn12, EmbeddedData.ReadInt32(70832) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn12, EmbeddedData.ReadInt32(70836))
            ColumnHeight.Apply(Me.GridColumn12, EmbeddedData.ReadInt32(70840))
            '
            'GridColumn13
            '
            Velvet.Apply(Me.GridColumn13, StringTable.GetString(350217))
            ImportMappings.Apply(TypeHolder62.Apply(Me.GridColumn13), StringTable.GetString(109506))
            Jetty.Apply(TypeHolder62.Apply(Me.GridColumn13), CType(EmbeddedData.ReadInt32(70844), DevExpress.Utils.FormatType))
            RegionHost.Apply(Me.GridColumn13, StringTable.GetString(350298))
            Outcrop.Apply(Me.GridColumn13, StringTable.GetString(350298))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn13), EmbeddedData.ReadInt32(70848) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn13), EmbeddedData.ReadInt32(70852) <> 0)
            summaryItems = GridSummaryItemArrayFactory.CreateArray(EmbeddedData.ReadInt32(70856))
            summaryItems(EmbeddedData.ReadInt32(70860)) = Upland.Create(CType(EmbeddedData.ReadInt32(70864), DevExpress.Data.SummaryItemType), StringTable.GetString(350298), StringTable.GetString(109506))
            InstanceHolder404.Apply(InstanceHolder130.Apply(Me.GridColumn13), summaryItems)
            ExpressionSetter.Apply(Me.GridColumn13, TypeHolder65.Apply(resources, StringTable.GetString(350371)))
            UnboundTypeSetter.Apply(Me.GridColumn13, CType(EmbeddedData.ReadInt32(70868), DevExpress.Data.UnboundColumnType))
            SharedHolder144.Apply(Me.GridColumn13, EmbeddedData.ReadInt32(70872) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn13, EmbeddedData.ReadInt32(70876))
            ColumnHeight.Apply(Me.GridColumn13, EmbeddedData.ReadInt32(70880))
            '
            'GridColumn14
            '
            Velvet.Apply(Me.GridColumn14, StringTable.GetString(350480))
            RegionHost.Apply(Me.GridColumn14, StringTable.GetString(26776))
            Outcrop.Apply(Me.GridColumn14, StringTable.GetString(26776))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn14), EmbeddedData.ReadInt32(70884) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn14), EmbeddedData.ReadInt32(70888) <> 0)
            ExpressionSetter.Apply(Me.GridColumn14, StringTable.GetString(350539))
            UnboundTypeSetter.Apply(Me.GridColumn14, CType(EmbeddedData.ReadInt32(70892), DevExpress.Data.UnboundColumnType))
            ColumnHeight.Apply(Me.GridColumn14, EmbeddedData.ReadInt32(70896))
            '
            'GridColumn15
            '
            Velvet.Apply(Me.GridColumn15, StringTable.GetString(350675))
            ImportMappings.Apply(TypeHolder62.Apply(Me.GridColumn15), StringTable.GetString(109506))
            Jetty.Apply(TypeHolder62.Apply(Me.GridColumn15), CType(EmbeddedData.ReadInt32(70900), DevExpress.Utils.FormatType))
            RegionHost.Apply(Me.GridColumn15, StringTable.GetString(28202))
            Outcrop.Apply(Me.GridColumn15, StringTable.GetString(28202))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn15), EmbeddedData.ReadInt32(70904) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn15), EmbeddedData.ReadInt32(70908) <> 0)
            summaryItems = GridSummaryItemArrayFactory.CreateArray(EmbeddedData.ReadInt32(70912))
            summaryItems(EmbeddedData.ReadInt32(70916)) = Upland.Create(CType(EmbeddedData.ReadInt32(70920), DevExpress.Data.SummaryItemType), StringTable.GetString(28202), StringTable.GetString(109506))
            InstanceHolder404.Apply(InstanceHolder130.Apply(Me.GridColumn15), summaryItems)
            ExpressionSetter.Apply(Me.GridColumn15, TypeHolder65.Apply(resources, StringTable.GetString(350716)))
            UnboundTypeSetter.Apply(Me.GridColumn15, CType(EmbeddedData.ReadInt32(70924), DevExpress.Data.UnboundColumnType))
            ColumnHeight.Apply(Me.GridColumn15, EmbeddedData.ReadInt32(70928))
            '
            'GridColumn16
            '
            Velvet.Apply(Me.GridColumn16, StringTable.GetString(60504))
            RegionHost.Apply(Me.GridColumn16, StringTable.GetString(78067))
            Outcrop.Apply(Me.GridColumn16, StringTable.GetString(25933))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn16), EmbeddedData.ReadInt32(70932) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn16), EmbeddedData.ReadInt32(70936) <> 0)
            '
            'GridColumn17
            '
            Velvet.Apply(Me.GridColumn17, StringTable.GetString(350777))
            RegionHost.Apply(Me.GridColumn17, StringTable.GetString(78426))
            Outcrop.Apply(Me.GridColumn17, StringTable.GetString(26014))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn17), EmbeddedData.ReadInt32(70940) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn17), EmbeddedData.ReadInt32(70944) <> 0)
            '
            'GridColumn18
            '
            Velvet.Apply(Me.GridColumn18, StringTable.GetString(350826))
            RegionHost.Apply(Me.GridColumn18, StringTable.GetString(350849))
            Outcrop.Apply(Me.GridColumn18, StringTable.GetString(29857))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn18), EmbeddedData.ReadInt32(70948) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn18), EmbeddedData.ReadInt32(70952) <> 0)
            '
            'GridColumn19
            '
            Velvet.Apply(Me.GridColumn19, StringTable.GetString(350870))
            RegionHost.Apply(Me.GridColumn19, StringTable.GetString(350901))
            Outcrop.Apply(Me.GridColumn19, StringTable.GetString(350901))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn19), EmbeddedData.ReadInt32(70956) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn19), EmbeddedData.ReadInt32(70960) <> 0)
            ExpressionSetter.Apply(Me.GridColumn19, StringTable.GetString(350950))
            UnboundTypeSetter.Apply(Me.GridColumn19, CType(EmbeddedData.ReadInt32(70964), DevExpress.Data.UnboundColumnType))
            '
            'GridColumn20
            '
            Velvet.Apply(Me.GridColumn20, StringTable.GetString(351043))
            RegionHost.Apply(Me.GridColumn20, StringTable.GetString(351090))
            Outcrop.Apply(Me.GridColumn20, StringTable.GetString(351090))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn20), EmbeddedData.ReadInt32(70968) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn20), EmbeddedData.ReadInt32(70972) <> 0)
            ExpressionSetter.Apply(Me.GridColumn20, StringTable.GetString(351139))
            UnboundTypeSetter.Apply(Me.GridColumn20, CType(EmbeddedData.ReadInt32(70976), DevExpress.Data.UnboundColumnType))
            '
            'GridColumn21
            '
            Velvet.Apply(Me.GridColumn21, StringTable.GetString(351311))
            RegionHost.Apply(Me.GridColumn21, StringTable.GetString(81770))
            Outcrop.Apply(Me.GridColumn21, StringTable.GetString(26622))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn21), EmbeddedData.ReadInt32(70980) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn21), EmbeddedData.ReadInt32(70984) <> 0)
            '
            'GridColumn22
            '
            Velvet.Apply(Me.GridColumn22, StringTable.GetString(81499))
            RegionHost.Apply(Me.GridColumn22, StringTable.GetString(81488))
            Outcrop.Apply(Me.GridColumn22, StringTable.GetString(351346))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn22), EmbeddedData.ReadInt32(70988) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn22), EmbeddedData.ReadInt32(70992) <> 0)
            SharedHolder144.Apply(Me.GridColumn22, EmbeddedData.ReadInt32(70996) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn22, EmbeddedData.ReadInt32(71000))
            '
            'GridColumn23
            '
            Velvet.Apply(Me.GridColumn23, StringTable.GetString(81272))
            RegionHost.Apply(Me.GridColumn23, StringTable.GetString(81255))
            Outcrop.Apply(Me.GridColumn23, StringTable.GetString(351377))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn23), EmbeddedData.ReadInt32(71004) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn23), EmbeddedData.ReadInt32(71008) <> 0)
            SharedHolder144.Apply(Me.GridColumn23, EmbeddedData.ReadInt32(71012) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn23, EmbeddedData.ReadInt32(71016))
            '
            'GridColumn24
            '
            Velvet.Apply(Me.GridColumn24, StringTable.GetString(80110))
            RegionHost.Apply(Me.GridColumn24, StringTable.GetString(80103))
            Outcrop.Apply(Me.GridColumn24, StringTable.GetString(351422))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn24), EmbeddedData.ReadInt32(71020) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn24), EmbeddedData.ReadInt32(71024) <> 0)
            SharedHolder144.Apply(Me.GridColumn24, EmbeddedData.ReadInt32(71028) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn24, EmbeddedData.ReadInt32(71032))
            '
            'GridColumn25
            '
            Velvet.Apply(Me.GridColumn25, StringTable.GetString(78209))
            RegionHost.Apply(Me.GridColumn25, StringTable.GetString(78200))
            Outcrop.Apply(Me.GridColumn25, StringTable.GetString(351457))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn25), EmbeddedData.ReadInt32(71036) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn25), EmbeddedData.ReadInt32(71040) <> 0)
            SharedHolder144.Apply(Me.GridColumn25, EmbeddedData.ReadInt32(71044) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn25, EmbeddedData.ReadInt32(71048))
            '
            'GridColumn26
            '
            Velvet.Apply(Me.GridColumn26, StringTable.GetString(333470))
            RegionHost.Apply(Me.GridColumn26, StringTable.GetString(78708))
            Outcrop.Apply(Me.GridColumn26, StringTable.GetString(351494))
            SharedHolder144.Apply(Me.GridColumn26, EmbeddedData.ReadInt32(71052) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn26, EmbeddedData.ReadInt32(71056))
            '
            'GridColumn27
            '
            Velvet.Apply(Me.GridColumn27, StringTable.GetString(333392))
            RegionHost.Apply(Me.GridColumn27, StringTable.GetString(80232))
            Outcrop.Apply(Me.GridColumn27, StringTable.GetString(351531))
            SharedHolder144.Apply(Me.GridColumn27, EmbeddedData.ReadInt32(71060) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn27, EmbeddedData.ReadInt32(71064))
            '
            'GridColumn28
            '
            Velvet.Apply(Me.GridColumn28, StringTable.GetString(351566))
            ImportMappings.Apply(TypeHolder62.Apply(Me.GridColumn28), StringTable.GetString(109506))
            Jetty.Apply(TypeHolder62.Apply(Me.GridColumn28), CType(EmbeddedData.ReadInt32(71068), DevExpress.Utils.FormatType))
            RegionHost.Apply(Me.GridColumn28, StringTable.GetString(84660))
            Outcrop.Apply(Me.GridColumn28, StringTable.GetString(351605))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn28), EmbeddedData.ReadInt32(71072) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn28), EmbeddedData.ReadInt32(71076) <> 0)
            summaryItems = GridSummaryItemArrayFactory.CreateArray(EmbeddedData.ReadInt32(71080))
            summaryItems(EmbeddedData.ReadInt32(71084)) = Upland.Create(CType(EmbeddedData.ReadInt32(71088), DevExpress.Data.SummaryItemType), StringTable.GetString(84660), StringTable.GetString(109506))
            InstanceHolder404.Apply(InstanceHolder130.Apply(Me.GridColumn28), summaryItems)
            ColumnHeight.Apply(Me.GridColumn28, EmbeddedData.ReadInt32(71092))
            '
            'GridColumn29
            '
            Velvet.Apply(Me.GridColumn29, StringTable.GetString(351650))
            ImportMappings.Apply(TypeHolder62.Apply(Me.GridColumn29), StringTable.GetString(109506))
            Jetty.Apply(TypeHolder62.Apply(Me.GridColumn29), CType(EmbeddedData.ReadInt32(71096), DevExpress.Utils.FormatType))
            RegionHost.Apply(Me.GridColumn29, StringTable.GetString(351705))
            Outcrop.Apply(Me.GridColumn29, StringTable.GetString(351742))
            ColumnVisibility.Apply(DefaultFonts.Apply(Me.GridColumn29), EmbeddedData.ReadInt32(71100) <> 0)
            PhotoHolder126.Apply(DefaultFonts.Apply(Me.GridColumn29), EmbeddedData.ReadInt32(71104) <> 0)
            summaryItems = GridSummaryItemArrayFactory.CreateArray(EmbeddedData.ReadInt32(71108))
            summaryItems(EmbeddedData.ReadInt32(71112)) = Upland.Create(CType(EmbeddedData.ReadInt32(71116), DevExpress.Data.SummaryItemType), StringTable.GetString(351705), StringTable.GetString(109506))
            InstanceHolder404.Apply(InstanceHolder130.Apply(Me.GridColumn29), summaryItems)
            ColumnHeight.Apply(Me.GridColumn29, EmbeddedData.ReadInt32(71120))
            '
            'GridColumn30
            '
            ProtectedHolder139.Apply(EditorPropertyAccessor.Apply(LegendHost.Apply(Me.GridColumn30)), EmbeddedData.ReadInt32(71124) <> 0)
            IconSets.Apply(InstanceHolder342.Apply(LegendHost.Apply(Me.GridColumn30)), CType(EmbeddedData.ReadInt32(71128), DevExpress.Utils.WordWrap))
            Velvet.Apply(Me.GridColumn30, StringTable.GetString(351789))
            ProtectedInstanceHolder016.Apply(Me.GridColumn30, Me.RepositoryItemMemoEdit1)
            RegionHost.Apply(Me.GridColumn30, StringTable.GetString(79386))
            Outcrop.Apply(Me.GridColumn30, StringTable.GetString(351836))
            SharedHolder144.Apply(Me.GridColumn30, EmbeddedData.ReadInt32(71132) <> 0)
            ColumnFlagSetter.Apply(Me.GridColumn30, EmbeddedData.ReadInt32(71136))
            ColumnHeight.Apply(Me.GridColumn30, EmbeddedData.ReadInt32(71140))
            '
            'RepositoryItemMemoEdit1
            '
            InstanceHolder94.Apply(Me.RepositoryItemMemoEdit1, StringTable.GetString(351877))
            '
            'SimpleButton1
            '
            SharedInstanceHolder048.Apply(Me.SimpleButton1, CType(EmbeddedData.ReadInt32(71144), System.Windows.Forms.AnchorStyles))
            ConverterHost.Apply(SlotHolder150.Apply(Me.SimpleButton1), ImageCaster.Cast(ResourceObjectProvider.Apply(resources, StringTable.GetString(341865))))
            SlotHolder097.Create(controlLocation, EmbeddedData.ReadInt32(71148), EmbeddedData.ReadInt32(71152))
            SharedHolder058.Apply(Me.SimpleButton1, controlLocation)
            InstanceHolder57.Apply(Me.SimpleButton1, StringTable.GetString(341922))
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(71156), EmbeddedData.ReadInt32(71160))
            TasselHolder.Apply(Me.SimpleButton1, controlSize)
            InstanceHolder732.Apply(Me.SimpleButton1, EmbeddedData.ReadInt32(71164))
            SharedHolder53.Apply(Me.SimpleButton1, StringTable.GetString(341941))
            '
            'CheckEdit1
            '
            SharedInstanceHolder048.Apply(Me.CheckEdit1, CType(EmbeddedData.ReadInt32(71168), System.Windows.Forms.AnchorStyles))
            SlotHolder097.Create(controlLocation, EmbeddedData.ReadInt32(71172), EmbeddedData.ReadInt32(71176))
            SharedHolder058.Apply(Me.CheckEdit1, controlLocation)
            InstanceHolder57.Apply(Me.CheckEdit1, StringTable.GetString(110482))
            InstanceHolder073.Apply(SingletonHolder07.Apply(Me.CheckEdit1), StringTable.GetString(351926))
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(71180), EmbeddedData.ReadInt32(71184))
            TasselHolder.Apply(Me.CheckEdit1, controlSize)
            InstanceHolder732.Apply(Me.CheckEdit1, EmbeddedData.ReadInt32(71188))
            '
            'ContextMenuStrip1
            '
            toolStripItems = ToolStripItemArrayFactory.CreateArray(EmbeddedData.ReadInt32(71192))
            toolStripItems(EmbeddedData.ReadInt32(71196)) = Me.ToolStripMenuItem1
            toolStripItems(EmbeddedData.ReadInt32(71200)) = Me.ToolStripMenuItem2
            SlateHolder.Apply(ToolStripItemsProvider.Apply(Me.ContextMenuStrip1), toolStripItems)
            InstanceHolder57.Apply(Me.ContextMenuStrip1, StringTable.GetString(33436))
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(71204), EmbeddedData.ReadInt32(71208))
            TasselHolder.Apply(Me.ContextMenuStrip1, controlSize)
            '
            'ToolStripMenuItem1
            '
            ProtectedHolder24.Apply(Me.ToolStripMenuItem1, StringTable.GetString(342165))
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(71212), EmbeddedData.ReadInt32(71216))
            ProtectedHolder93.Apply(Me.ToolStripMenuItem1, controlSize)
            SlotHolder064.Apply(Me.ToolStripMenuItem1, StringTable.GetString(342232))
            '
            'ToolStripMenuItem2
            '
            ProtectedHolder24.Apply(Me.ToolStripMenuItem2, StringTable.GetString(342267))
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(71220), EmbeddedData.ReadInt32(71224))
            ProtectedHolder93.Apply(Me.ToolStripMenuItem2, controlSize)
            SlotHolder064.Apply(Me.ToolStripMenuItem2, StringTable.GetString(198937))
            '
            'GridForm2
            '
            SharedInstanceHolder095.Create(scaleDimensions, EmbeddedData.ReadSingle(71228), EmbeddedData.ReadSingle(71232))
            ProtectedInstanceHolder005.Apply(Me, scaleDimensions)
            ImpellerHolder.Apply(Me, CType(EmbeddedData.ReadInt32(71236), System.Windows.Forms.AutoScaleMode))
            TypeHolder02.Create(controlSize, EmbeddedData.ReadInt32(71240), EmbeddedData.ReadInt32(71244))
            PhotoHolder028.Apply(Me, controlSize)
            ProtectedInstanceHolder069.Apply(SharedHolder63.Apply(Me), Me.CheckEdit1)
            ProtectedInstanceHolder069.Apply(SharedHolder63.Apply(Me), Me.SimpleButton1)
            ProtectedInstanceHolder069.Apply(SharedHolder63.Apply(Me), Me.GridControl1)
            InstanceHolder57.Apply(Me, StringTable.GetString(352005))
            SlotHolder008.Apply(Me, StringTable.GetString(4633))
            InstanceHolder164.Apply(Me.GridControl1)
            InstanceHolder164.Apply(Me.GridView1)
            InstanceHolder164.Apply(Me.RepositoryItemMemoEdit1)
            InstanceHolder164.Apply(SingletonHolder07.Apply(Me.CheckEdit1))
            EnabledSetter.Apply(Me.ContextMenuStrip1, EmbeddedData.ReadInt32(71248) <> 0)
            SharedHolder09.Apply(Me, EmbeddedData.ReadInt32(71252) <> 0)
            Me.GridControlAna = Me.GridControl1
            Me.GridColumnInsaatAlani = Me.GridColumn8
            Me.GridColumnKismi = Me.GridColumn12
            Me.GridColumnHakedisSeviye = Me.GridColumn14
            Me.GridColumnFotografSeviye = Me.GridColumn15
            Me.GridColumnYapilabilecekHakedis = Me.GridColumn16
            Me.GridColumnYapılabilecekHakedisTutari = Me.GridColumn17
            Me.GridColumnSeviyeSubasman = Me.GridColumn18
            Me.GridColumnSeviyeTasiyici = Me.GridColumn19
            Me.GridColumnHakedisinInsaatSeviyesiKarsiligi = Me.GridColumn20
            Me.CmdYazdir = Me.SimpleButton1
            Me.SütunÖzellikleriToolStripMenuItem = Me.ToolStripMenuItem1
            Me.TabloÖzellikleriToolStripMenuItem = Me.ToolStripMenuItem2
            Me.GridColumnTemel = Me.GridColumn21
            Me.GridColumnSubasmanVize = Me.GridColumn22
            Me.GridColumnKatVize = Me.GridColumn23
            Me.GridColumnCatiVize = Me.GridColumn24
            Me.GridColumnToplamOdenen = Me.GridColumn25
            Me.GridColumnOdemeBekleyen = Me.GridColumn26
            Me.GridColumnBankadakiTutar = Me.GridColumn27
            Me.GridColumnHakedisNot = Me.GridColumn28
            Me.RepositoryItemHakedisNot = Me.RepositoryItemMemoEdit1
            Me.GridColumnElektrik = Me.GridColumn29
            Me.GridColumnMekanik = Me.GridColumn30
            Me.SecimleFiltreleToolStripMenuItem = Me.CheckEdit1
            AddHandler Me.SimpleButton1.Click, AddressOf Me.OnExportClick
            AddHandler Me.CheckEdit1.CheckedChanged, AddressOf Me.OnFilterCheckChanged
            AddHandler Me.GridView1.CellValueChanged, AddressOf Me.OnCellValueChanged
            AddHandler Me.GridView1.PopupMenuShowing, AddressOf Me.OnGridPopupMenuShowing
            AddHandler Me.GridView1.DoubleClick, AddressOf Me.OpenFocusedSite
            AddHandler Me.ToolStripMenuItem1.Click, AddressOf Me.OpenColumnPropertiesDialog
            AddHandler Me.FormClosing, AddressOf Me.OnFormClosing
            AddHandler Me.Shown, AddressOf Me.OnFormShown
        Catch ex As Exception
            ExceptionReporter.Report(ex, Me, ruleExpression1, ruleExpression2, ruleExpression3, ruleExpression4, formatRule1, formatRule2, formatRule3, formatRule4, resources)
            Throw
        End Try
    End Sub

End Class
