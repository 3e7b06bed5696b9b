Partial Public NotInheritable Class ImportForm2
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImportForm2))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton7 = New DevExpress.XtraEditors.SimpleButton()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.AutoHideContainer1 = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton8 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton9 = New DevExpress.XtraEditors.SimpleButton()
        Me.ButtonEdit1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton10 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton11 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton12 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton13 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton14 = New DevExpress.XtraEditors.SimpleButton()
        Me.AutoHideContainer2 = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel2 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel2_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton15 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton16 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridControl3 = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItem1 = InstanceHolder143.Create()
        Me.SimpleButton17 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.SplashScreenManager1 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, System.Type.GetTypeFromHandle(UsedTypeFourHandles.TypeHandleOfUsedTypeFour()), EmbeddedData.ReadInt32(123972) <> 0, EmbeddedData.ReadInt32(123976) <> 0)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AutoHideContainer1.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AutoHideContainer2.SuspendLayout()
        Me.DockPanel2.SuspendLayout()
        Me.DockPanel2_Container.SuspendLayout()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType(EmbeddedData.ReadInt32(123980), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(123984), EmbeddedData.ReadInt32(123988))
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(EmbeddedData.ReadInt32(123992), EmbeddedData.ReadInt32(123996))
        Me.WebBrowser1.Name = ResourceStrings2.GetString2(201359)
        Me.WebBrowser1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124000), EmbeddedData.ReadInt32(124004))
        Me.WebBrowser1.TabIndex = EmbeddedData.ReadInt32(124008)
        Me.WebBrowser1.Visible = EmbeddedData.ReadInt32(124012) <> 0
        '
        'Timer1
        '
        Me.Timer1.Interval = EmbeddedData.ReadInt32(124016)
        '
        'Timer2
        '
        Me.Timer2.Interval = EmbeddedData.ReadInt32(124020)
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(EmbeddedData.ReadInt32(124024), System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.Controls.Add(Me.ProgressBarControl1)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.GridControl1)
        Me.PanelControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124028), EmbeddedData.ReadInt32(124032))
        Me.PanelControl1.Name = ResourceStrings2.GetString2(451202)
        Me.PanelControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124036), EmbeddedData.ReadInt32(124040))
        Me.PanelControl1.TabIndex = EmbeddedData.ReadInt32(124044)
        Me.PanelControl1.Visible = EmbeddedData.ReadInt32(124048) <> 0
        '
        'ProgressBarControl1
        '
        Me.ProgressBarControl1.Anchor = CType(EmbeddedData.ReadInt32(124052), System.Windows.Forms.AnchorStyles)
        Me.ProgressBarControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124056), EmbeddedData.ReadInt32(124060))
        Me.ProgressBarControl1.Name = ResourceStrings2.GetString2(95908)
        Me.ProgressBarControl1.Properties.PercentView = EmbeddedData.ReadInt32(124064) <> 0
        Me.ProgressBarControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124068), EmbeddedData.ReadInt32(124072))
        Me.ProgressBarControl1.TabIndex = EmbeddedData.ReadInt32(124076)
        Me.ProgressBarControl1.Visible = EmbeddedData.ReadInt32(124080) <> 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font(ResourceStrings2.GetString2(25292), EmbeddedData.ReadSingle(124084), CType(EmbeddedData.ReadInt32(124088), System.Drawing.FontStyle), CType(EmbeddedData.ReadInt32(124092), System.Drawing.GraphicsUnit), CByte(EmbeddedData.ReadInt32(124096)))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Red
        Me.LabelControl1.Appearance.Options.UseFont = EmbeddedData.ReadInt32(124100) <> 0
        Me.LabelControl1.Appearance.Options.UseForeColor = EmbeddedData.ReadInt32(124104) <> 0
        Me.LabelControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124108), EmbeddedData.ReadInt32(124112))
        Me.LabelControl1.Name = ResourceStrings2.GetString2(355084)
        Me.LabelControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124116), EmbeddedData.ReadInt32(124120))
        Me.LabelControl1.TabIndex = EmbeddedData.ReadInt32(124124)
        Me.LabelControl1.Text = ResourceStrings2.GetString2(451229)
        Me.LabelControl1.Visible = EmbeddedData.ReadInt32(124128) <> 0
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(EmbeddedData.ReadInt32(124132), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124136), EmbeddedData.ReadInt32(124140))
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = ResourceStrings2.GetString2(400782)
        Me.GridControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124144), EmbeddedData.ReadInt32(124148))
        Me.GridControl1.TabIndex = EmbeddedData.ReadInt32(124152)
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = ResourceStrings2.GetString2(27249)
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType(EmbeddedData.ReadInt32(124164), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Appearance.BackColor = System.Drawing.Color.FromArgb(EmbeddedData.ReadInt32(124168), EmbeddedData.ReadInt32(124172), EmbeddedData.ReadInt32(124176))
        Me.SimpleButton1.Appearance.Options.UseBackColor = EmbeddedData.ReadInt32(124180) <> 0
        Me.SimpleButton1.Appearance.Options.UseForeColor = EmbeddedData.ReadInt32(124184) <> 0
        Me.SimpleButton1.ButtonStyle = CType(EmbeddedData.ReadInt32(124188), DevExpress.XtraEditors.Controls.BorderStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124192), EmbeddedData.ReadInt32(124196))
        Me.SimpleButton1.Name = ResourceStrings2.GetString2(451365)
        Me.SimpleButton1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124200), EmbeddedData.ReadInt32(124204))
        Me.SimpleButton1.TabIndex = EmbeddedData.ReadInt32(124208)
        Me.SimpleButton1.Text = ResourceStrings2.GetString2(451398)
        '
        'Timer3
        '
        Me.Timer3.Interval = EmbeddedData.ReadInt32(124212)
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124216), EmbeddedData.ReadInt32(124220))
        Me.SimpleButton2.Name = ResourceStrings2.GetString2(99779)
        Me.SimpleButton2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124224), EmbeddedData.ReadInt32(124228))
        Me.SimpleButton2.TabIndex = EmbeddedData.ReadInt32(124232)
        Me.SimpleButton2.Text = ResourceStrings2.GetString2(451427)
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124236), EmbeddedData.ReadInt32(124240))
        Me.SimpleButton3.Name = ResourceStrings2.GetString2(100102)
        Me.SimpleButton3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124244), EmbeddedData.ReadInt32(124248))
        Me.SimpleButton3.TabIndex = EmbeddedData.ReadInt32(124252)
        Me.SimpleButton3.Text = ResourceStrings2.GetString2(451448)
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124256), EmbeddedData.ReadInt32(124260))
        Me.SimpleButton4.Name = ResourceStrings2.GetString2(32689)
        Me.SimpleButton4.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124264), EmbeddedData.ReadInt32(124268))
        Me.SimpleButton4.TabIndex = EmbeddedData.ReadInt32(124272)
        Me.SimpleButton4.Text = ResourceStrings2.GetString2(451475)
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124276), EmbeddedData.ReadInt32(124280))
        Me.SimpleButton5.Name = ResourceStrings2.GetString2(105782)
        Me.SimpleButton5.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124284), EmbeddedData.ReadInt32(124288))
        Me.SimpleButton5.TabIndex = EmbeddedData.ReadInt32(124292)
        Me.SimpleButton5.Text = ResourceStrings2.GetString2(451498)
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124296), EmbeddedData.ReadInt32(124300))
        Me.SimpleButton6.Name = ResourceStrings2.GetString2(105713)
        Me.SimpleButton6.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124304), EmbeddedData.ReadInt32(124308))
        Me.SimpleButton6.TabIndex = EmbeddedData.ReadInt32(124312)
        Me.SimpleButton6.Text = ResourceStrings2.GetString2(451527)
        '
        'SimpleButton7
        '
        Me.SimpleButton7.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124316), EmbeddedData.ReadInt32(124320))
        Me.SimpleButton7.Name = ResourceStrings2.GetString2(105844)
        Me.SimpleButton7.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124324), EmbeddedData.ReadInt32(124328))
        Me.SimpleButton7.TabIndex = EmbeddedData.ReadInt32(124332)
        Me.SimpleButton7.Text = ResourceStrings2.GetString2(451554)
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.AutoHideContainer1, Me.AutoHideContainer2})
        Me.DockManager1.Form = Me
        Me.DockManager1.TopZIndexControls.AddRange(New String() {ResourceStrings2.GetString2(298178), ResourceStrings2.GetString2(298247), ResourceStrings2.GetString2(298336), ResourceStrings2.GetString2(298397), ResourceStrings2.GetString2(298458), ResourceStrings2.GetString2(298523), ResourceStrings2.GetString2(298608), ResourceStrings2.GetString2(298689), ResourceStrings2.GetString2(298790), ResourceStrings2.GetString2(298875), ResourceStrings2.GetString2(298944)})
        '
        'AutoHideContainer1
        '
        Me.AutoHideContainer1.BackColor = System.Drawing.Color.FromArgb(EmbeddedData.ReadInt32(124396), EmbeddedData.ReadInt32(124400), EmbeddedData.ReadInt32(124404))
        Me.AutoHideContainer1.Controls.Add(Me.DockPanel1)
        Me.AutoHideContainer1.Dock = CType(EmbeddedData.ReadInt32(124408), System.Windows.Forms.DockStyle)
        Me.AutoHideContainer1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124412), EmbeddedData.ReadInt32(124416))
        Me.AutoHideContainer1.Name = ResourceStrings2.GetString2(433912)
        Me.AutoHideContainer1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124420), EmbeddedData.ReadInt32(124424))
        Me.AutoHideContainer1.Visible = EmbeddedData.ReadInt32(124428) <> 0
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = CType(EmbeddedData.ReadInt32(124432), DevExpress.XtraBars.Docking.DockingStyle)
        Me.DockPanel1.ID = New System.Guid(ResourceStrings2.GetString2(451587))
        Me.DockPanel1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124436), EmbeddedData.ReadInt32(124440))
        Me.DockPanel1.Name = ResourceStrings2.GetString2(299142)
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(EmbeddedData.ReadInt32(124444), EmbeddedData.ReadInt32(124448))
        Me.DockPanel1.SavedDock = CType(EmbeddedData.ReadInt32(124452), DevExpress.XtraBars.Docking.DockingStyle)
        Me.DockPanel1.SavedIndex = EmbeddedData.ReadInt32(124456)
        Me.DockPanel1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124460), EmbeddedData.ReadInt32(124464))
        Me.DockPanel1.Text = ResourceStrings2.GetString2(299142)
        Me.DockPanel1.Visibility = CType(EmbeddedData.ReadInt32(124468), DevExpress.XtraBars.Docking.DockVisibility)
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.GroupControl1)
        Me.DockPanel1_Container.Controls.Add(Me.SimpleButton1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124472), EmbeddedData.ReadInt32(124476))
        Me.DockPanel1_Container.Name = ResourceStrings2.GetString2(299202)
        Me.DockPanel1_Container.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124480), EmbeddedData.ReadInt32(124484))
        Me.DockPanel1_Container.TabIndex = EmbeddedData.ReadInt32(124488)
        '
        'GroupControl1
        '
        Me.GroupControl1.BorderStyle = CType(EmbeddedData.ReadInt32(124492), DevExpress.XtraEditors.Controls.BorderStyles)
        Me.GroupControl1.Controls.Add(Me.SimpleButton8)
        Me.GroupControl1.Controls.Add(Me.SimpleButton2)
        Me.GroupControl1.Controls.Add(Me.SimpleButton9)
        Me.GroupControl1.Controls.Add(Me.ButtonEdit1)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.SimpleButton4)
        Me.GroupControl1.Controls.Add(Me.SimpleButton5)
        Me.GroupControl1.Controls.Add(Me.SimpleButton6)
        Me.GroupControl1.Controls.Add(Me.SimpleButton3)
        Me.GroupControl1.Controls.Add(Me.SimpleButton10)
        Me.GroupControl1.Controls.Add(Me.SimpleButton7)
        Me.GroupControl1.Controls.Add(Me.SimpleButton11)
        Me.GroupControl1.Controls.Add(Me.SimpleButton12)
        Me.GroupControl1.Controls.Add(Me.SimpleButton13)
        Me.GroupControl1.Controls.Add(Me.SimpleButton14)
        Me.GroupControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124496), EmbeddedData.ReadInt32(124500))
        Me.GroupControl1.Name = ResourceStrings2.GetString2(27868)
        Me.GroupControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124504), EmbeddedData.ReadInt32(124508))
        Me.GroupControl1.TabIndex = EmbeddedData.ReadInt32(124512)
        Me.GroupControl1.Text = ResourceStrings2.GetString2(27868)
        Me.GroupControl1.Visible = EmbeddedData.ReadInt32(124516) <> 0
        '
        'SimpleButton8
        '
        Me.SimpleButton8.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124520), EmbeddedData.ReadInt32(124524))
        Me.SimpleButton8.Name = ResourceStrings2.GetString2(357642)
        Me.SimpleButton8.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124528), EmbeddedData.ReadInt32(124532))
        Me.SimpleButton8.TabIndex = EmbeddedData.ReadInt32(124536)
        Me.SimpleButton8.Text = ResourceStrings2.GetString2(126744)
        '
        'SimpleButton9
        '
        Me.SimpleButton9.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124540), EmbeddedData.ReadInt32(124544))
        Me.SimpleButton9.Name = ResourceStrings2.GetString2(451660)
        Me.SimpleButton9.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124548), EmbeddedData.ReadInt32(124552))
        Me.SimpleButton9.TabIndex = EmbeddedData.ReadInt32(124556)
        Me.SimpleButton9.Text = ResourceStrings2.GetString2(451689)
        '
        'ButtonEdit1
        '
        Me.ButtonEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124560), EmbeddedData.ReadInt32(124564))
        Me.ButtonEdit1.Name = ResourceStrings2.GetString2(100946)
        Me.ButtonEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.ButtonEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124576), EmbeddedData.ReadInt32(124580))
        Me.ButtonEdit1.TabIndex = EmbeddedData.ReadInt32(124584)
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124588), EmbeddedData.ReadInt32(124592))
        Me.LabelControl2.Name = ResourceStrings2.GetString2(31789)
        Me.LabelControl2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124596), EmbeddedData.ReadInt32(124600))
        Me.LabelControl2.TabIndex = EmbeddedData.ReadInt32(124604)
        Me.LabelControl2.Text = ResourceStrings2.GetString2(451722)
        '
        'SimpleButton10
        '
        Me.SimpleButton10.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124608), EmbeddedData.ReadInt32(124612))
        Me.SimpleButton10.Name = ResourceStrings2.GetString2(53272)
        Me.SimpleButton10.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124616), EmbeddedData.ReadInt32(124620))
        Me.SimpleButton10.TabIndex = EmbeddedData.ReadInt32(124624)
        Me.SimpleButton10.Text = ResourceStrings2.GetString2(3257)
        '
        'SimpleButton11
        '
        Me.SimpleButton11.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124628), EmbeddedData.ReadInt32(124632))
        Me.SimpleButton11.Name = ResourceStrings2.GetString2(451779)
        Me.SimpleButton11.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124636), EmbeddedData.ReadInt32(124640))
        Me.SimpleButton11.TabIndex = EmbeddedData.ReadInt32(124644)
        Me.SimpleButton11.Text = ResourceStrings2.GetString2(451808)
        '
        'SimpleButton12
        '
        Me.SimpleButton12.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124648), EmbeddedData.ReadInt32(124652))
        Me.SimpleButton12.Name = ResourceStrings2.GetString2(451847)
        Me.SimpleButton12.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124656), EmbeddedData.ReadInt32(124660))
        Me.SimpleButton12.TabIndex = EmbeddedData.ReadInt32(124664)
        Me.SimpleButton12.Text = ResourceStrings2.GetString2(451874)
        '
        'SimpleButton13
        '
        Me.SimpleButton13.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124668), EmbeddedData.ReadInt32(124672))
        Me.SimpleButton13.Name = ResourceStrings2.GetString2(451917)
        Me.SimpleButton13.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124676), EmbeddedData.ReadInt32(124680))
        Me.SimpleButton13.TabIndex = EmbeddedData.ReadInt32(124684)
        Me.SimpleButton13.Text = ResourceStrings2.GetString2(451946)
        '
        'SimpleButton14
        '
        Me.SimpleButton14.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124688), EmbeddedData.ReadInt32(124692))
        Me.SimpleButton14.Name = ResourceStrings2.GetString2(451983)
        Me.SimpleButton14.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124696), EmbeddedData.ReadInt32(124700))
        Me.SimpleButton14.TabIndex = EmbeddedData.ReadInt32(124704)
        Me.SimpleButton14.Text = ResourceStrings2.GetString2(452036)
        '
        'AutoHideContainer2
        '
        Me.AutoHideContainer2.BackColor = System.Drawing.Color.FromArgb(EmbeddedData.ReadInt32(124708), EmbeddedData.ReadInt32(124712), EmbeddedData.ReadInt32(124716))
        Me.AutoHideContainer2.Controls.Add(Me.DockPanel2)
        Me.AutoHideContainer2.Dock = CType(EmbeddedData.ReadInt32(124720), System.Windows.Forms.DockStyle)
        Me.AutoHideContainer2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124724), EmbeddedData.ReadInt32(124728))
        Me.AutoHideContainer2.Name = ResourceStrings2.GetString2(452081)
        Me.AutoHideContainer2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124732), EmbeddedData.ReadInt32(124736))
        '
        'DockPanel2
        '
        Me.DockPanel2.Controls.Add(Me.DockPanel2_Container)
        Me.DockPanel2.Dock = CType(EmbeddedData.ReadInt32(124740), DevExpress.XtraBars.Docking.DockingStyle)
        Me.DockPanel2.ID = New System.Guid(ResourceStrings2.GetString2(452116))
        Me.DockPanel2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124744), EmbeddedData.ReadInt32(124748))
        Me.DockPanel2.Name = ResourceStrings2.GetString2(331054)
        Me.DockPanel2.OriginalSize = New System.Drawing.Size(EmbeddedData.ReadInt32(124752), EmbeddedData.ReadInt32(124756))
        Me.DockPanel2.SavedDock = CType(EmbeddedData.ReadInt32(124760), DevExpress.XtraBars.Docking.DockingStyle)
        Me.DockPanel2.SavedIndex = EmbeddedData.ReadInt32(124764)
        Me.DockPanel2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124768), EmbeddedData.ReadInt32(124772))
        Me.DockPanel2.Text = ResourceStrings2.GetString2(331054)
        Me.DockPanel2.Visibility = CType(EmbeddedData.ReadInt32(124776), DevExpress.XtraBars.Docking.DockVisibility)
        '
        'DockPanel2_Container
        '
        Me.DockPanel2_Container.Controls.Add(Me.MemoEdit1)
        Me.DockPanel2_Container.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124780), EmbeddedData.ReadInt32(124784))
        Me.DockPanel2_Container.Name = ResourceStrings2.GetString2(331075)
        Me.DockPanel2_Container.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124788), EmbeddedData.ReadInt32(124792))
        Me.DockPanel2_Container.TabIndex = EmbeddedData.ReadInt32(124796)
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Anchor = CType(EmbeddedData.ReadInt32(124800), System.Windows.Forms.AnchorStyles)
        Me.MemoEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124804), EmbeddedData.ReadInt32(124808))
        Me.MemoEdit1.Name = ResourceStrings2.GetString2(452189)
        Me.MemoEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124812), EmbeddedData.ReadInt32(124816))
        Me.MemoEdit1.TabIndex = EmbeddedData.ReadInt32(124820)
        '
        'Timer4
        '
        Me.Timer4.Interval = EmbeddedData.ReadInt32(124824)
        '
        'GroupControl2
        '
        Me.GroupControl2.Anchor = CType(EmbeddedData.ReadInt32(124828), System.Windows.Forms.AnchorStyles)
        Me.GroupControl2.BorderStyle = CType(EmbeddedData.ReadInt32(124832), DevExpress.XtraEditors.Controls.BorderStyles)
        Me.GroupControl2.Controls.Add(Me.SimpleButton15)
        Me.GroupControl2.Controls.Add(Me.SimpleButton16)
        Me.GroupControl2.Controls.Add(Me.LabelControl3)
        Me.GroupControl2.Controls.Add(Me.DateEdit1)
        Me.GroupControl2.Controls.Add(Me.DateEdit2)
        Me.GroupControl2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124836), EmbeddedData.ReadInt32(124840))
        Me.GroupControl2.Name = ResourceStrings2.GetString2(28062)
        Me.GroupControl2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124844), EmbeddedData.ReadInt32(124848))
        Me.GroupControl2.TabIndex = EmbeddedData.ReadInt32(124852)
        Me.GroupControl2.Text = ResourceStrings2.GetString2(28062)
        Me.GroupControl2.Visible = EmbeddedData.ReadInt32(124856) <> 0
        '
        'SimpleButton15
        '
        Me.SimpleButton15.Anchor = CType(EmbeddedData.ReadInt32(124860), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton15.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124864), EmbeddedData.ReadInt32(124868))
        Me.SimpleButton15.Name = ResourceStrings2.GetString2(341922)
        Me.SimpleButton15.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124872), EmbeddedData.ReadInt32(124876))
        Me.SimpleButton15.TabIndex = EmbeddedData.ReadInt32(124880)
        Me.SimpleButton15.Text = ResourceStrings2.GetString2(367263)
        '
        'SimpleButton16
        '
        Me.SimpleButton16.Anchor = CType(EmbeddedData.ReadInt32(124884), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton16.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124888), EmbeddedData.ReadInt32(124892))
        Me.SimpleButton16.Name = ResourceStrings2.GetString2(201843)
        Me.SimpleButton16.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124896), EmbeddedData.ReadInt32(124900))
        Me.SimpleButton16.TabIndex = EmbeddedData.ReadInt32(124904)
        Me.SimpleButton16.Text = ResourceStrings2.GetString2(111343)
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124908), EmbeddedData.ReadInt32(124912))
        Me.LabelControl3.Name = ResourceStrings2.GetString2(28854)
        Me.LabelControl3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124916), EmbeddedData.ReadInt32(124920))
        Me.LabelControl3.TabIndex = EmbeddedData.ReadInt32(124924)
        Me.LabelControl3.Text = ResourceStrings2.GetString2(342025)
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = SessionSettings.Value
        Me.DateEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124928), EmbeddedData.ReadInt32(124932))
        Me.DateEdit1.Name = ResourceStrings2.GetString2(341987)
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(124944), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(124956), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(124960), EmbeddedData.ReadInt32(124964))
        Me.DateEdit1.TabIndex = EmbeddedData.ReadInt32(124968)
        '
        'DateEdit2
        '
        Me.DateEdit2.EditValue = SessionSettings.Value
        Me.DateEdit2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(124972), EmbeddedData.ReadInt32(124976))
        Me.DateEdit2.Name = ResourceStrings2.GetString2(342006)
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(124988), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit2.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(125000), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(125004), EmbeddedData.ReadInt32(125008))
        Me.DateEdit2.TabIndex = EmbeddedData.ReadInt32(125012)
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Name = ResourceStrings2.GetString2(13958)
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType(EmbeddedData.ReadInt32(125016), System.Windows.Forms.AnchorStyles)
        Me.GridControl2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(125020), EmbeddedData.ReadInt32(125024))
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = ResourceStrings2.GetString2(29013)
        Me.GridControl2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(125028), EmbeddedData.ReadInt32(125032))
        Me.GridControl2.TabIndex = EmbeddedData.ReadInt32(125036)
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl2.Visible = EmbeddedData.ReadInt32(125048) <> 0
        '
        'GridControl3
        '
        Me.GridControl3.Anchor = CType(EmbeddedData.ReadInt32(125052), System.Windows.Forms.AnchorStyles)
        Me.GridControl3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(125056), EmbeddedData.ReadInt32(125060))
        Me.GridControl3.MainView = Me.GridView3
        Me.GridControl3.Name = ResourceStrings2.GetString2(452204)
        Me.GridControl3.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItem1})
        Me.GridControl3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(125072), EmbeddedData.ReadInt32(125076))
        Me.GridControl3.TabIndex = EmbeddedData.ReadInt32(125080)
        Me.GridControl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        Me.GridView3.GridControl = Me.GridControl3
        Me.GridView3.Name = ResourceStrings2.GetString2(452251)
        Me.GridView3.OptionsView.ShowGroupPanel = EmbeddedData.ReadInt32(125116) <> 0
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = ResourceStrings2.GetString2(20593)
        Me.GridColumn1.FieldName = ResourceStrings2.GetString2(20593)
        Me.GridColumn1.Name = ResourceStrings2.GetString2(16760)
        Me.GridColumn1.Visible = EmbeddedData.ReadInt32(125120) <> 0
        Me.GridColumn1.VisibleIndex = EmbeddedData.ReadInt32(125124)
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = ResourceStrings2.GetString2(26064)
        Me.GridColumn2.FieldName = ResourceStrings2.GetString2(105674)
        Me.GridColumn2.Name = ResourceStrings2.GetString2(16827)
        Me.GridColumn2.Visible = EmbeddedData.ReadInt32(125128) <> 0
        Me.GridColumn2.VisibleIndex = EmbeddedData.ReadInt32(125132)
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = ResourceStrings2.GetString2(422194)
        Me.GridColumn3.FieldName = ResourceStrings2.GetString2(422225)
        Me.GridColumn3.Name = ResourceStrings2.GetString2(16888)
        Me.GridColumn3.Visible = EmbeddedData.ReadInt32(125136) <> 0
        Me.GridColumn3.VisibleIndex = EmbeddedData.ReadInt32(125140)
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = ResourceStrings2.GetString2(415242)
        Me.GridColumn4.FieldName = ResourceStrings2.GetString2(452292)
        Me.GridColumn4.Name = ResourceStrings2.GetString2(16955)
        Me.GridColumn4.Visible = EmbeddedData.ReadInt32(125144) <> 0
        Me.GridColumn4.VisibleIndex = EmbeddedData.ReadInt32(125148)
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = ResourceStrings2.GetString2(452299)
        Me.GridColumn5.ColumnEdit = Me.RepositoryItem1
        Me.GridColumn5.FieldName = ResourceStrings2.GetString2(452324)
        Me.GridColumn5.Name = ResourceStrings2.GetString2(25933)
        Me.GridColumn5.Visible = EmbeddedData.ReadInt32(125152) <> 0
        Me.GridColumn5.VisibleIndex = EmbeddedData.ReadInt32(125156)
        '
        'RepositoryItem1
        '
        Me.RepositoryItem1.Name = ResourceStrings2.GetString2(345799)
        '
        'SimpleButton17
        '
        Me.SimpleButton17.Anchor = CType(EmbeddedData.ReadInt32(125160), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton17.ImageOptions.Image = CType(resources.GetObject(ResourceStrings2.GetString2(406866)), System.Drawing.Image)
        Me.SimpleButton17.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(125164), EmbeddedData.ReadInt32(125168))
        Me.SimpleButton17.Name = ResourceStrings2.GetString2(406925)
        Me.SimpleButton17.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(125172), EmbeddedData.ReadInt32(125176))
        Me.SimpleButton17.TabIndex = EmbeddedData.ReadInt32(125180)
        Me.SimpleButton17.Text = ResourceStrings2.GetString2(341941)
        '
        'GroupControl3
        '
        Me.GroupControl3.Anchor = CType(EmbeddedData.ReadInt32(125184), System.Windows.Forms.AnchorStyles)
        Me.GroupControl3.BorderStyle = CType(EmbeddedData.ReadInt32(125188), DevExpress.XtraEditors.Controls.BorderStyles)
        Me.GroupControl3.Controls.Add(Me.GridControl3)
        Me.GroupControl3.Controls.Add(Me.SimpleButton17)
        Me.GroupControl3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(125192), EmbeddedData.ReadInt32(125196))
        Me.GroupControl3.Name = ResourceStrings2.GetString2(452341)
        Me.GroupControl3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(125200), EmbeddedData.ReadInt32(125204))
        Me.GroupControl3.TabIndex = EmbeddedData.ReadInt32(125208)
        Me.GroupControl3.Text = ResourceStrings2.GetString2(31552)
        Me.GroupControl3.Visible = EmbeddedData.ReadInt32(125212) <> 0
        '
        'Timer5
        '
        Me.Timer5.Interval = EmbeddedData.ReadInt32(125216)
        '
        'SplashScreenManager1
        '
        Me.SplashScreenManager1.ClientTimeout = EmbeddedData.ReadInt32(125220)
        '
        'ImportForm2
        '
        Me.AcceptButton = Me.SimpleButton16
        Me.AutoScaleDimensions = New System.Drawing.SizeF(EmbeddedData.ReadSingle(125224), EmbeddedData.ReadSingle(125228))
        Me.AutoScaleMode = CType(EmbeddedData.ReadInt32(125232), System.Windows.Forms.AutoScaleMode)
        Me.ClientSize = New System.Drawing.Size(EmbeddedData.ReadInt32(125236), EmbeddedData.ReadInt32(125240))
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.GridControl2)
        Me.Controls.Add(Me.AutoHideContainer2)
        Me.Controls.Add(Me.AutoHideContainer1)
        Me.FormBorderStyle = CType(EmbeddedData.ReadInt32(125244), System.Windows.Forms.FormBorderStyle)
        Me.Name = ResourceStrings2.GetString2(452380)
        Me.StartPosition = CType(EmbeddedData.ReadInt32(125248), System.Windows.Forms.FormStartPosition)
        Me.Text = ResourceStrings2.GetString2(452411)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(EmbeddedData.ReadInt32(125252) <> 0)
        Me.PanelControl1.PerformLayout()
        CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AutoHideContainer1.ResumeLayout(EmbeddedData.ReadInt32(125256) <> 0)
        Me.DockPanel1.ResumeLayout(EmbeddedData.ReadInt32(125260) <> 0)
        Me.DockPanel1_Container.ResumeLayout(EmbeddedData.ReadInt32(125264) <> 0)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(EmbeddedData.ReadInt32(125268) <> 0)
        Me.GroupControl1.PerformLayout()
        CType(Me.ButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AutoHideContainer2.ResumeLayout(EmbeddedData.ReadInt32(125272) <> 0)
        Me.DockPanel2.ResumeLayout(EmbeddedData.ReadInt32(125276) <> 0)
        Me.DockPanel2_Container.ResumeLayout(EmbeddedData.ReadInt32(125280) <> 0)
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(EmbeddedData.ReadInt32(125284) <> 0)
        Me.GroupControl2.PerformLayout()
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(EmbeddedData.ReadInt32(125288) <> 0)
        Me.ResumeLayout(EmbeddedData.ReadInt32(125292) <> 0)
    End Sub

End Class
