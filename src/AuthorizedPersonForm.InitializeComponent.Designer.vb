Partial Public NotInheritable Class AuthorizedPersonForm
    Inherits DevExpress.XtraEditors.XtraForm

    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim q As DevExpress.XtraEditors.Controls.EditorButton()
        Try
            Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
            Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
            Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
            Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
            Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
            Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
            Me.TextEdit4 = New DevExpress.XtraEditors.TextEdit()
            Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
            Me.TextEdit5 = New DevExpress.XtraEditors.TextEdit()
            Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
            Me.TextEdit6 = New DevExpress.XtraEditors.TextEdit()
            Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
            Me.TextEdit7 = New DevExpress.XtraEditors.TextEdit()
            Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
            Me.TextEdit8 = New DevExpress.XtraEditors.TextEdit()
            Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
            Me.TextEdit9 = New DevExpress.XtraEditors.TextEdit()
            Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
            Me.TextEdit10 = New DevExpress.XtraEditors.TextEdit()
            Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
            Me.TextEdit11 = New DevExpress.XtraEditors.TextEdit()
            Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
            Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
            Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
            Me.TextEdit12 = New DevExpress.XtraEditors.TextEdit()
            Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
            Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
            Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
            Me.TextEdit13 = New DevExpress.XtraEditors.TextEdit()
            Me.TextEdit14 = New DevExpress.XtraEditors.TextEdit()
            Me.TextEdit15 = New DevExpress.XtraEditors.TextEdit()
            Me.TextEdit16 = New DevExpress.XtraEditors.TextEdit()
            Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
            Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
            Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
            Me.TextEdit17 = New DevExpress.XtraEditors.TextEdit()
            CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.GroupControl1.SuspendLayout()
            CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.GroupControl2.SuspendLayout()
            CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.GroupControl3.SuspendLayout()
            CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            Me.TextEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72592), EmbeddedData.ReadInt32(72596))
            Me.TextEdit1.Name = ResourceStrings2.GetString2(356119)
            Me.TextEdit1.Properties.ReadOnly = EmbeddedData.ReadInt32(72600) <> 0
            Me.TextEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72604), EmbeddedData.ReadInt32(72608))
            Me.TextEdit1.TabIndex = EmbeddedData.ReadInt32(72612)
            Me.LabelControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72616), EmbeddedData.ReadInt32(72620))
            Me.LabelControl1.Name = ResourceStrings2.GetString2(28854)
            Me.LabelControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72624), EmbeddedData.ReadInt32(72628))
            Me.LabelControl1.TabIndex = EmbeddedData.ReadInt32(72632)
            Me.LabelControl1.Text = ResourceStrings2.GetString2(53922)
            Me.TextEdit2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72636), EmbeddedData.ReadInt32(72640))
            Me.TextEdit2.Name = ResourceStrings2.GetString2(356136)
            Me.TextEdit2.Properties.ReadOnly = EmbeddedData.ReadInt32(72644) <> 0
            Me.TextEdit2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72648), EmbeddedData.ReadInt32(72652))
            Me.TextEdit2.TabIndex = EmbeddedData.ReadInt32(72656)
            Me.LabelControl2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72660), EmbeddedData.ReadInt32(72664))
            Me.LabelControl2.Name = ResourceStrings2.GetString2(31789)
            Me.LabelControl2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72668), EmbeddedData.ReadInt32(72672))
            Me.LabelControl2.TabIndex = EmbeddedData.ReadInt32(72676)
            Me.LabelControl2.Text = ResourceStrings2.GetString2(23002)
            Me.TextEdit3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72680), EmbeddedData.ReadInt32(72684))
            Me.TextEdit3.Name = ResourceStrings2.GetString2(356153)
            Me.TextEdit3.Properties.ReadOnly = EmbeddedData.ReadInt32(72688) <> 0
            Me.TextEdit3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72692), EmbeddedData.ReadInt32(72696))
            Me.TextEdit3.TabIndex = EmbeddedData.ReadInt32(72700)
            Me.LabelControl3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72704), EmbeddedData.ReadInt32(72708))
            Me.LabelControl3.Name = ResourceStrings2.GetString2(29182)
            Me.LabelControl3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72712), EmbeddedData.ReadInt32(72716))
            Me.LabelControl3.TabIndex = EmbeddedData.ReadInt32(72720)
            Me.LabelControl3.Text = ResourceStrings2.GetString2(356180)
            Me.TextEdit4.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72724), EmbeddedData.ReadInt32(72728))
            Me.TextEdit4.Name = ResourceStrings2.GetString2(356217)
            Me.TextEdit4.Properties.ReadOnly = EmbeddedData.ReadInt32(72732) <> 0
            Me.TextEdit4.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72736), EmbeddedData.ReadInt32(72740))
            Me.TextEdit4.TabIndex = EmbeddedData.ReadInt32(72744)
            Me.LabelControl4.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72748), EmbeddedData.ReadInt32(72752))
            Me.LabelControl4.Name = ResourceStrings2.GetString2(29100)
            Me.LabelControl4.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72756), EmbeddedData.ReadInt32(72760))
            Me.LabelControl4.TabIndex = EmbeddedData.ReadInt32(72764)
            Me.LabelControl4.Text = ResourceStrings2.GetString2(80994)
            Me.TextEdit5.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72768), EmbeddedData.ReadInt32(72772))
            Me.TextEdit5.Name = ResourceStrings2.GetString2(356238)
            Me.TextEdit5.Properties.ReadOnly = EmbeddedData.ReadInt32(72776) <> 0
            Me.TextEdit5.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72780), EmbeddedData.ReadInt32(72784))
            Me.TextEdit5.TabIndex = EmbeddedData.ReadInt32(72788)
            Me.LabelControl5.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72792), EmbeddedData.ReadInt32(72796))
            Me.LabelControl5.Name = ResourceStrings2.GetString2(29246)
            Me.LabelControl5.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72800), EmbeddedData.ReadInt32(72804))
            Me.LabelControl5.TabIndex = EmbeddedData.ReadInt32(72808)
            Me.LabelControl5.Text = ResourceStrings2.GetString2(356259)
            Me.TextEdit6.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72812), EmbeddedData.ReadInt32(72816))
            Me.TextEdit6.Name = ResourceStrings2.GetString2(356286)
            Me.TextEdit6.Properties.ReadOnly = EmbeddedData.ReadInt32(72820) <> 0
            Me.TextEdit6.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72824), EmbeddedData.ReadInt32(72828))
            Me.TextEdit6.TabIndex = EmbeddedData.ReadInt32(72832)
            Me.LabelControl6.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72836), EmbeddedData.ReadInt32(72840))
            Me.LabelControl6.Name = ResourceStrings2.GetString2(33360)
            Me.LabelControl6.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72844), EmbeddedData.ReadInt32(72848))
            Me.LabelControl6.TabIndex = EmbeddedData.ReadInt32(72852)
            Me.LabelControl6.Text = ResourceStrings2.GetString2(356303)
            Me.TextEdit7.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72856), EmbeddedData.ReadInt32(72860))
            Me.TextEdit7.Name = ResourceStrings2.GetString2(356336)
            Me.TextEdit7.Properties.ReadOnly = EmbeddedData.ReadInt32(72864) <> 0
            Me.TextEdit7.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72868), EmbeddedData.ReadInt32(72872))
            Me.TextEdit7.TabIndex = EmbeddedData.ReadInt32(72876)
            Me.LabelControl7.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72880), EmbeddedData.ReadInt32(72884))
            Me.LabelControl7.Name = ResourceStrings2.GetString2(33267)
            Me.LabelControl7.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72888), EmbeddedData.ReadInt32(72892))
            Me.LabelControl7.TabIndex = EmbeddedData.ReadInt32(72896)
            Me.LabelControl7.Text = ResourceStrings2.GetString2(356367)
            Me.TextEdit8.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72900), EmbeddedData.ReadInt32(72904))
            Me.TextEdit8.Name = ResourceStrings2.GetString2(356382)
            Me.TextEdit8.Properties.ReadOnly = EmbeddedData.ReadInt32(72908) <> 0
            Me.TextEdit8.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72912), EmbeddedData.ReadInt32(72916))
            Me.TextEdit8.TabIndex = EmbeddedData.ReadInt32(72920)
            Me.LabelControl8.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72924), EmbeddedData.ReadInt32(72928))
            Me.LabelControl8.Name = ResourceStrings2.GetString2(26085)
            Me.LabelControl8.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72932), EmbeddedData.ReadInt32(72936))
            Me.LabelControl8.TabIndex = EmbeddedData.ReadInt32(72940)
            Me.LabelControl8.Text = ResourceStrings2.GetString2(356417)
            Me.TextEdit9.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72944), EmbeddedData.ReadInt32(72948))
            Me.TextEdit9.Name = ResourceStrings2.GetString2(356426)
            Me.TextEdit9.Properties.Mask.MaskType = CType(EmbeddedData.ReadInt32(72952), DevExpress.XtraEditors.Mask.MaskType)
            Me.TextEdit9.Properties.ReadOnly = EmbeddedData.ReadInt32(72956) <> 0
            Me.TextEdit9.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72960), EmbeddedData.ReadInt32(72964))
            Me.TextEdit9.TabIndex = EmbeddedData.ReadInt32(72968)
            Me.LabelControl9.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72972), EmbeddedData.ReadInt32(72976))
            Me.LabelControl9.Name = ResourceStrings2.GetString2(26037)
            Me.LabelControl9.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(72980), EmbeddedData.ReadInt32(72984))
            Me.LabelControl9.TabIndex = EmbeddedData.ReadInt32(72988)
            Me.LabelControl9.Text = ResourceStrings2.GetString2(30091)
            Me.TextEdit10.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(72992), EmbeddedData.ReadInt32(72996))
            Me.TextEdit10.Name = ResourceStrings2.GetString2(356447)
            Me.TextEdit10.Properties.ReadOnly = EmbeddedData.ReadInt32(73000) <> 0
            Me.TextEdit10.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73004), EmbeddedData.ReadInt32(73008))
            Me.TextEdit10.TabIndex = EmbeddedData.ReadInt32(73012)
            Me.LabelControl10.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73016), EmbeddedData.ReadInt32(73020))
            Me.LabelControl10.Name = ResourceStrings2.GetString2(26846)
            Me.LabelControl10.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73024), EmbeddedData.ReadInt32(73028))
            Me.LabelControl10.TabIndex = EmbeddedData.ReadInt32(73032)
            Me.LabelControl10.Text = ResourceStrings2.GetString2(356462)
            Me.TextEdit11.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73036), EmbeddedData.ReadInt32(73040))
            Me.TextEdit11.Name = ResourceStrings2.GetString2(356483)
            Me.TextEdit11.Properties.ReadOnly = EmbeddedData.ReadInt32(73044) <> 0
            Me.TextEdit11.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73048), EmbeddedData.ReadInt32(73052))
            Me.TextEdit11.TabIndex = EmbeddedData.ReadInt32(73056)
            Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font(ResourceStrings2.GetString2(25292), EmbeddedData.ReadSingle(73060), CType(EmbeddedData.ReadInt32(73064), System.Drawing.FontStyle))
            Me.GroupControl1.AppearanceCaption.Options.UseFont = EmbeddedData.ReadInt32(73068) <> 0
            Me.GroupControl1.Controls.Add(Me.DateEdit1)
            Me.GroupControl1.Controls.Add(Me.LabelControl1)
            Me.GroupControl1.Controls.Add(Me.TextEdit1)
            Me.GroupControl1.Controls.Add(Me.LabelControl10)
            Me.GroupControl1.Controls.Add(Me.TextEdit2)
            Me.GroupControl1.Controls.Add(Me.LabelControl9)
            Me.GroupControl1.Controls.Add(Me.TextEdit3)
            Me.GroupControl1.Controls.Add(Me.LabelControl8)
            Me.GroupControl1.Controls.Add(Me.TextEdit4)
            Me.GroupControl1.Controls.Add(Me.LabelControl7)
            Me.GroupControl1.Controls.Add(Me.TextEdit5)
            Me.GroupControl1.Controls.Add(Me.LabelControl6)
            Me.GroupControl1.Controls.Add(Me.TextEdit6)
            Me.GroupControl1.Controls.Add(Me.LabelControl5)
            Me.GroupControl1.Controls.Add(Me.TextEdit7)
            Me.GroupControl1.Controls.Add(Me.LabelControl11)
            Me.GroupControl1.Controls.Add(Me.LabelControl12)
            Me.GroupControl1.Controls.Add(Me.LabelControl4)
            Me.GroupControl1.Controls.Add(Me.TextEdit8)
            Me.GroupControl1.Controls.Add(Me.LabelControl13)
            Me.GroupControl1.Controls.Add(Me.LabelControl3)
            Me.GroupControl1.Controls.Add(Me.TextEdit9)
            Me.GroupControl1.Controls.Add(Me.LabelControl2)
            Me.GroupControl1.Controls.Add(Me.TextEdit10)
            Me.GroupControl1.Controls.Add(Me.TextEdit12)
            Me.GroupControl1.Controls.Add(Me.TextEdit11)
            Me.GroupControl1.Dock = CType(EmbeddedData.ReadInt32(73072), System.Windows.Forms.DockStyle)
            Me.GroupControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73076), EmbeddedData.ReadInt32(73080))
            Me.GroupControl1.Name = ResourceStrings2.GetString2(28062)
            Me.GroupControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73084), EmbeddedData.ReadInt32(73088))
            Me.GroupControl1.TabIndex = EmbeddedData.ReadInt32(73092)
            Me.GroupControl1.Text = ResourceStrings2.GetString2(356502)
            Me.DateEdit1.EditValue = SessionSettings.Value
            Me.DateEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73096), EmbeddedData.ReadInt32(73100))
            Me.DateEdit1.Name = ResourceStrings2.GetString2(356543)
            q = EditorButtonArrayFactory.CreateEditorButtons(EmbeddedData.ReadInt32(73104))
            q(EmbeddedData.ReadInt32(73108)) = New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(73112), DevExpress.XtraEditors.Controls.ButtonPredefines))
            Me.DateEdit1.Properties.Buttons.AddRange(q)
            q = EditorButtonArrayFactory.CreateEditorButtons(EmbeddedData.ReadInt32(73116))
            q(EmbeddedData.ReadInt32(73120)) = New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(73124), DevExpress.XtraEditors.Controls.ButtonPredefines))
            Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(q)
            Me.DateEdit1.Properties.ReadOnly = EmbeddedData.ReadInt32(73128) <> 0
            Me.DateEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73132), EmbeddedData.ReadInt32(73136))
            Me.DateEdit1.TabIndex = EmbeddedData.ReadInt32(73140)
            Me.LabelControl11.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73144), EmbeddedData.ReadInt32(73148))
            Me.LabelControl11.Name = ResourceStrings2.GetString2(28295)
            Me.LabelControl11.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73152), EmbeddedData.ReadInt32(73156))
            Me.LabelControl11.TabIndex = EmbeddedData.ReadInt32(73160)
            Me.LabelControl11.Text = ResourceStrings2.GetString2(356570)
            Me.LabelControl12.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73164), EmbeddedData.ReadInt32(73168))
            Me.LabelControl12.Name = ResourceStrings2.GetString2(31311)
            Me.LabelControl12.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73172), EmbeddedData.ReadInt32(73176))
            Me.LabelControl12.TabIndex = EmbeddedData.ReadInt32(73180)
            Me.LabelControl12.Text = ResourceStrings2.GetString2(356587)
            Me.LabelControl13.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73184), EmbeddedData.ReadInt32(73188))
            Me.LabelControl13.Name = ResourceStrings2.GetString2(28227)
            Me.LabelControl13.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73192), EmbeddedData.ReadInt32(73196))
            Me.LabelControl13.TabIndex = EmbeddedData.ReadInt32(73200)
            Me.LabelControl13.Text = ResourceStrings2.GetString2(272940)
            Me.TextEdit12.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73204), EmbeddedData.ReadInt32(73208))
            Me.TextEdit12.Name = ResourceStrings2.GetString2(356610)
            Me.TextEdit12.Properties.ReadOnly = EmbeddedData.ReadInt32(73212) <> 0
            Me.TextEdit12.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73216), EmbeddedData.ReadInt32(73220))
            Me.TextEdit12.TabIndex = EmbeddedData.ReadInt32(73224)
            Me.GroupControl2.BorderStyle = CType(EmbeddedData.ReadInt32(73228), DevExpress.XtraEditors.Controls.BorderStyles)
            Me.GroupControl2.Controls.Add(Me.SimpleButton1)
            Me.GroupControl2.Controls.Add(Me.SimpleButton2)
            Me.GroupControl2.Dock = CType(EmbeddedData.ReadInt32(73232), System.Windows.Forms.DockStyle)
            Me.GroupControl2.GroupStyle = CType(EmbeddedData.ReadInt32(73236), DevExpress.Utils.GroupStyle)
            Me.GroupControl2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73240), EmbeddedData.ReadInt32(73244))
            Me.GroupControl2.Name = ResourceStrings2.GetString2(27868)
            Me.GroupControl2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73248), EmbeddedData.ReadInt32(73252))
            Me.GroupControl2.TabIndex = EmbeddedData.ReadInt32(73256)
            Me.SimpleButton1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73260), EmbeddedData.ReadInt32(73264))
            Me.SimpleButton1.Name = ResourceStrings2.GetString2(99779)
            Me.SimpleButton1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73268), EmbeddedData.ReadInt32(73272))
            Me.SimpleButton1.TabIndex = EmbeddedData.ReadInt32(73276)
            Me.SimpleButton1.Text = ResourceStrings2.GetString2(33425)
            Me.SimpleButton2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73280), EmbeddedData.ReadInt32(73284))
            Me.SimpleButton2.Name = ResourceStrings2.GetString2(53272)
            Me.SimpleButton2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73288), EmbeddedData.ReadInt32(73292))
            Me.SimpleButton2.TabIndex = EmbeddedData.ReadInt32(73296)
            Me.SimpleButton2.Text = ResourceStrings2.GetString2(23584)
            Me.TextEdit13.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73300), EmbeddedData.ReadInt32(73304))
            Me.TextEdit13.Name = ResourceStrings2.GetString2(356635)
            Me.TextEdit13.Properties.MaxLength = EmbeddedData.ReadInt32(73308)
            Me.TextEdit13.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73312), EmbeddedData.ReadInt32(73316))
            Me.TextEdit13.TabIndex = EmbeddedData.ReadInt32(73320)
            Me.TextEdit14.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73324), EmbeddedData.ReadInt32(73328))
            Me.TextEdit14.Name = ResourceStrings2.GetString2(356666)
            Me.TextEdit14.Properties.MaxLength = EmbeddedData.ReadInt32(73332)
            Me.TextEdit14.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73336), EmbeddedData.ReadInt32(73340))
            Me.TextEdit14.TabIndex = EmbeddedData.ReadInt32(73344)
            Me.TextEdit15.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73348), EmbeddedData.ReadInt32(73352))
            Me.TextEdit15.Name = ResourceStrings2.GetString2(356697)
            Me.TextEdit15.Properties.Mask.EditMask = ResourceStrings2.GetString2(356722)
            Me.TextEdit15.Properties.Mask.MaskType = CType(EmbeddedData.ReadInt32(73356), DevExpress.XtraEditors.Mask.MaskType)
            Me.TextEdit15.Properties.MaxLength = EmbeddedData.ReadInt32(73360)
            Me.TextEdit15.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73364), EmbeddedData.ReadInt32(73368))
            Me.TextEdit15.TabIndex = EmbeddedData.ReadInt32(73372)
            Me.TextEdit16.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73376), EmbeddedData.ReadInt32(73380))
            Me.TextEdit16.Name = ResourceStrings2.GetString2(356767)
            Me.TextEdit16.Properties.Mask.EditMask = ResourceStrings2.GetString2(356796)
            Me.TextEdit16.Properties.Mask.MaskType = CType(EmbeddedData.ReadInt32(73384), DevExpress.XtraEditors.Mask.MaskType)
            Me.TextEdit16.Properties.MaxLength = EmbeddedData.ReadInt32(73388)
            Me.TextEdit16.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73392), EmbeddedData.ReadInt32(73396))
            Me.TextEdit16.TabIndex = EmbeddedData.ReadInt32(73400)
            Me.LabelControl14.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73404), EmbeddedData.ReadInt32(73408))
            Me.LabelControl14.Name = ResourceStrings2.GetString2(25475)
            Me.LabelControl14.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73412), EmbeddedData.ReadInt32(73416))
            Me.LabelControl14.TabIndex = EmbeddedData.ReadInt32(73420)
            Me.LabelControl14.Text = ResourceStrings2.GetString2(356843)
            Me.LabelControl15.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73424), EmbeddedData.ReadInt32(73428))
            Me.LabelControl15.Name = ResourceStrings2.GetString2(25305)
            Me.LabelControl15.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73432), EmbeddedData.ReadInt32(73436))
            Me.LabelControl15.TabIndex = EmbeddedData.ReadInt32(73440)
            Me.LabelControl15.Text = ResourceStrings2.GetString2(356874)
            Me.LabelControl16.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73444), EmbeddedData.ReadInt32(73448))
            Me.LabelControl16.Name = ResourceStrings2.GetString2(25395)
            Me.LabelControl16.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73452), EmbeddedData.ReadInt32(73456))
            Me.LabelControl16.TabIndex = EmbeddedData.ReadInt32(73460)
            Me.LabelControl16.Text = ResourceStrings2.GetString2(356903)
            Me.LabelControl17.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73464), EmbeddedData.ReadInt32(73468))
            Me.LabelControl17.Name = ResourceStrings2.GetString2(31855)
            Me.LabelControl17.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73472), EmbeddedData.ReadInt32(73476))
            Me.LabelControl17.TabIndex = EmbeddedData.ReadInt32(73480)
            Me.LabelControl17.Text = ResourceStrings2.GetString2(356944)
            Me.GroupControl3.AppearanceCaption.Font = New System.Drawing.Font(ResourceStrings2.GetString2(25292), EmbeddedData.ReadSingle(73484), CType(EmbeddedData.ReadInt32(73488), System.Drawing.FontStyle))
            Me.GroupControl3.AppearanceCaption.Options.UseFont = EmbeddedData.ReadInt32(73492) <> 0
            Me.GroupControl3.Controls.Add(Me.LabelControl18)
            Me.GroupControl3.Controls.Add(Me.LabelControl17)
            Me.GroupControl3.Controls.Add(Me.LabelControl16)
            Me.GroupControl3.Controls.Add(Me.LabelControl15)
            Me.GroupControl3.Controls.Add(Me.LabelControl14)
            Me.GroupControl3.Controls.Add(Me.TextEdit17)
            Me.GroupControl3.Controls.Add(Me.TextEdit16)
            Me.GroupControl3.Controls.Add(Me.TextEdit15)
            Me.GroupControl3.Controls.Add(Me.TextEdit14)
            Me.GroupControl3.Controls.Add(Me.TextEdit13)
            Me.GroupControl3.Dock = CType(EmbeddedData.ReadInt32(73496), System.Windows.Forms.DockStyle)
            Me.GroupControl3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73500), EmbeddedData.ReadInt32(73504))
            Me.GroupControl3.Name = ResourceStrings2.GetString2(31552)
            Me.GroupControl3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73508), EmbeddedData.ReadInt32(73512))
            Me.GroupControl3.TabIndex = EmbeddedData.ReadInt32(73516)
            Me.GroupControl3.Text = ResourceStrings2.GetString2(356977)
            Me.LabelControl18.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73520), EmbeddedData.ReadInt32(73524))
            Me.LabelControl18.Name = ResourceStrings2.GetString2(31383)
            Me.LabelControl18.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73528), EmbeddedData.ReadInt32(73532))
            Me.LabelControl18.TabIndex = EmbeddedData.ReadInt32(73536)
            Me.LabelControl18.Text = ResourceStrings2.GetString2(357006)
            Me.TextEdit17.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73540), EmbeddedData.ReadInt32(73544))
            Me.TextEdit17.Name = ResourceStrings2.GetString2(357021)
            Me.TextEdit17.Properties.Mask.EditMask = ResourceStrings2.GetString2(357036)
            Me.TextEdit17.Properties.Mask.MaskType = CType(EmbeddedData.ReadInt32(73548), DevExpress.XtraEditors.Mask.MaskType)
            Me.TextEdit17.Properties.MaxLength = EmbeddedData.ReadInt32(73552)
            Me.TextEdit17.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73556), EmbeddedData.ReadInt32(73560))
            Me.TextEdit17.TabIndex = EmbeddedData.ReadInt32(73564)
            Me.AutoScaleDimensions = New System.Drawing.SizeF(EmbeddedData.ReadSingle(73568), EmbeddedData.ReadSingle(73572))
            Me.AutoScaleMode = CType(EmbeddedData.ReadInt32(73576), System.Windows.Forms.AutoScaleMode)
            Me.ClientSize = New System.Drawing.Size(EmbeddedData.ReadInt32(73580), EmbeddedData.ReadInt32(73584))
            Me.Controls.Add(Me.GroupControl3)
            Me.Controls.Add(Me.GroupControl2)
            Me.Controls.Add(Me.GroupControl1)
            Me.FormBorderStyle = CType(EmbeddedData.ReadInt32(73588), System.Windows.Forms.FormBorderStyle)
            Me.Name = ResourceStrings2.GetString2(357151)
            Me.StartPosition = CType(EmbeddedData.ReadInt32(73592), System.Windows.Forms.FormStartPosition)
            Me.Text = ResourceStrings2.GetString2(10723)
            CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupControl1.ResumeLayout(EmbeddedData.ReadInt32(73596) <> 0)
            Me.GroupControl1.PerformLayout()
            CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupControl2.ResumeLayout(EmbeddedData.ReadInt32(73600) <> 0)
            CType(Me.TextEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit16.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupControl3.ResumeLayout(EmbeddedData.ReadInt32(73604) <> 0)
            Me.GroupControl3.PerformLayout()
            CType(Me.TextEdit17.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(EmbeddedData.ReadInt32(73608) <> 0)
            Me.FieldEdit01 = Me.TextEdit1
            Me.FieldEdit02 = Me.TextEdit2
            Me.FieldEdit03 = Me.TextEdit3
            Me.FieldEdit04 = Me.TextEdit4
            Me.FieldEdit05 = Me.TextEdit5
            Me.FieldEdit06 = Me.TextEdit6
            Me.FieldEdit07 = Me.TextEdit9
            Me.FieldEdit08 = Me.TextEdit10
            Me.FieldEdit09 = Me.TextEdit7
            Me.FieldEdit10 = Me.TextEdit8
            Me.FieldEdit11 = Me.TextEdit11
            Me.FieldEdit12 = Me.DateEdit1
            Me.FieldEdit13 = Me.TextEdit12
            Me.FieldEdit14 = Me.TextEdit13
            Me.FieldEdit15 = Me.TextEdit14
            Me.FieldEdit16 = Me.TextEdit15
            Me.FieldEdit17 = Me.TextEdit16
            Me.FieldEdit18 = Me.TextEdit17
            Me.AuthorizedNameEdit = Me.TextEdit13
            Me.TitleEdit = Me.TextEdit14
            Me.NationalIdEdit = Me.TextEdit15
            Me.MobileEdit = Me.TextEdit16
            Me.Label13 = Me.LabelControl14
            Me.Label14 = Me.LabelControl15
            Me.Label15 = Me.LabelControl16
            Me.Label16 = Me.LabelControl17
            Me.GroupBox3 = Me.GroupControl3
            Me.VisaDateEdit = Me.DateEdit1
            Me.Label17 = Me.LabelControl13
            Me.Label18 = Me.LabelControl18
            Me.IbanEdit = Me.TextEdit17
            Me._titleLabel = Me.LabelControl1
            Me._addressEdit = Me.TextEdit2
            Me._addressLabel = Me.LabelControl2
            Me._taxOfficeEdit = Me.TextEdit3
            Me._taxOfficeLabel = Me.LabelControl3
            Me._taxNumberEdit = Me.TextEdit4
            Me._taxNumberLabel = Me.LabelControl4
            Me._documentNumberEdit = Me.TextEdit5
            Me._documentNumberLabel = Me.LabelControl5
            Me._cityEdit = Me.TextEdit6
            Me._cityLabel = Me.LabelControl6
            Me._chamberEdit = Me.TextEdit7
            Me._chamberLabel = Me.LabelControl7
            Me._tradeRegistryEdit = Me.TextEdit8
            Me._tradeRegistryLabel = Me.LabelControl8
            Me._phoneEdit = Me.TextEdit9
            Me._phoneLabel = Me.LabelControl9
            Me._faxEdit = Me.TextEdit10
            Me._faxLabel = Me.LabelControl10
            Me._emailEdit = Me.TextEdit11
            Me._contactGroup = Me.GroupControl1
            Me._emailLabel = Me.LabelControl11
            Me._webGroup = Me.GroupControl2
            Me._webAddressLabel = Me.LabelControl12
            Me._webAddressEdit = Me.TextEdit12
            Me._cancelButton = Me.SimpleButton1
            Me._saveButton = Me.SimpleButton2
            Me._authorizedPersonEdit = Me.TextEdit13
            Me._authorizedTitleEdit = Me.TextEdit14
            Me._authorizedIdEdit = Me.TextEdit15
            Me._authorizedPersonLabel = Me.LabelControl14
            Me._authorizedTitleLabel = Me.LabelControl15
            Me._authorizedIdLabel = Me.LabelControl16
            Me._labelControl16 = Me.LabelControl17
            Me._groupControl3 = Me.GroupControl3
            Me._labelControl17 = Me.LabelControl13
            Me._ibanLabel = Me.LabelControl18
            AddHandler Me.Load, AddressOf Me.LoadRecordData
            AddHandler Me.SimpleButton1.Click, AddressOf Me.OnCloseClick
            AddHandler Me.SimpleButton2.Click, AddressOf Me.OnSaveClick
        Catch ex As Exception
            ErrorReporter.Report(ex, Me)
            Throw
        End Try
    End Sub
End Class
