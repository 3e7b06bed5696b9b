Partial Public NotInheritable Class DownloadForm
    Inherits DevExpress.XtraEditors.XtraForm

    <DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = Nothing
        Dim editorButtons As DevExpress.XtraEditors.Controls.EditorButton()
        Dim comboItems As Object()
        Dim radioItems As DevExpress.XtraEditors.Controls.RadioGroupItem()
        Try
            resources = New System.ComponentModel.ComponentResourceManager(GetType(DownloadForm))
            Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
            Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
            Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
            Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
            Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
            Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
            Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
            Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
            Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
            Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
            Me.RadioGroup1 = New DevExpress.XtraEditors.RadioGroup()
            Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
            Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
            Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
            Me.ProgressBarControl1 = New DevExpress.XtraEditors.ProgressBarControl()
            Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
            Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
            Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
            Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
            Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
            Me.DownloadButton = New DevExpress.XtraEditors.SimpleButton()
            Me.DownloadButton.Location = New System.Drawing.Point(8, 8)
            Me.DownloadButton.Name = "DownloadButton"
            Me.DownloadButton.Text = "İndir"
            Me.PanelControl2.Controls.Add(Me.DownloadButton)
            ActionButton = SimpleButton2
            OpenButton = SimpleButton2
            SecondaryButton = SimpleButton1
            CaptionButton = SimpleButton3
            ExitButton = SimpleButton3
            StepPanel1 = PanelControl1
            StepPanel2 = PanelControl2
            StepPanel3 = PanelControl3
            StepPanel4 = PanelControl4
            OptionsPanel = GroupControl1
            VersionSelector = ComboBoxEdit1
            OptionControl2 = ComboBoxEdit1
            ModeSelector = RadioGroup1
            DownloadProgressBar = ProgressBarControl1
            DownloadProgress = ProgressBarControl1
            PathEdit = TextEdit1
            txtSearch = TextEdit1
            InputEdit = TextEdit2
            cboField = TextEdit2
            OptionControl1 = LabelControl2
            InputLabel = LabelControl3
            ProgressLabel = LabelControl6
            prgStatus = LabelControl6
            DownloadStatusLabel = LabelControl7
            ResultLabel = LabelControl9
            StatusLabel = LabelControl10
            AddHandler Me.SimpleButton2.Click, AddressOf UpdateProgressLabel
            AddHandler Me.LabelControl6.TextChanged, AddressOf ApplyControlStates
            AddHandler Me.RadioGroup1.SelectedIndexChanged, AddressOf RefreshButtonStates
            AddHandler Me.TextEdit2.Properties.BeforeShowMenu, AddressOf OnPopupMenuBeforeShow
            AddHandler Me.DownloadButton.Click, AddressOf DownloadUpdate
            CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.PanelControl1.SuspendLayout()
            CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.GroupControl1.SuspendLayout()
            CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.PanelControl2.SuspendLayout()
            CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.PanelControl3.SuspendLayout()
            CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.PanelControl4.SuspendLayout()
            Me.SuspendLayout()
            '
            'SimpleButton1
            '
            Me.SimpleButton1.DialogResult = CType(EmbeddedData.ReadInt32(16876), System.Windows.Forms.DialogResult)
            Me.SimpleButton1.Enabled = EmbeddedData.ReadInt32(16880) <> 0
            Me.SimpleButton1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(16884), EmbeddedData.ReadInt32(16888))
            Me.SimpleButton1.Name = StringTable.GetString(94833)
            Me.SimpleButton1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(16892), EmbeddedData.ReadInt32(16896))
            Me.SimpleButton1.TabIndex = EmbeddedData.ReadInt32(16900)
            Me.SimpleButton1.Text = StringTable.GetString(94848)
            '
            'SimpleButton2
            '
            Me.SimpleButton2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(16904), EmbeddedData.ReadInt32(16908))
            Me.SimpleButton2.Name = StringTable.GetString(94869)
            Me.SimpleButton2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(16912), EmbeddedData.ReadInt32(16916))
            Me.SimpleButton2.TabIndex = EmbeddedData.ReadInt32(16920)
            Me.SimpleButton2.Text = StringTable.GetString(94886)
            '
            'SimpleButton3
            '
            Me.SimpleButton3.DialogResult = CType(EmbeddedData.ReadInt32(16924), System.Windows.Forms.DialogResult)
            Me.SimpleButton3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(16928), EmbeddedData.ReadInt32(16932))
            Me.SimpleButton3.Name = StringTable.GetString(57395)
            Me.SimpleButton3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(16936), EmbeddedData.ReadInt32(16940))
            Me.SimpleButton3.TabIndex = EmbeddedData.ReadInt32(16944)
            Me.SimpleButton3.Text = StringTable.GetString(57412)
            '
            'PictureEdit1
            '
            Me.PictureEdit1.BackgroundImageLayout = CType(EmbeddedData.ReadInt32(16948), System.Windows.Forms.ImageLayout)
            Me.PictureEdit1.EditValue = resources.GetObject(StringTable.GetString(94318))
            Me.PictureEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(16952), EmbeddedData.ReadInt32(16956))
            Me.PictureEdit1.Name = StringTable.GetString(60076)
            Me.PictureEdit1.Properties.ShowCameraMenuItem = CType(EmbeddedData.ReadInt32(16960), DevExpress.XtraEditors.Controls.CameraMenuItemVisibility)
            Me.PictureEdit1.Properties.SizeMode = CType(EmbeddedData.ReadInt32(16964), DevExpress.XtraEditors.Controls.PictureSizeMode)
            Me.PictureEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(16968), EmbeddedData.ReadInt32(16972))
            Me.PictureEdit1.TabIndex = EmbeddedData.ReadInt32(16976)
            '
            'PanelControl1
            '
            Me.PanelControl1.Controls.Add(Me.GroupControl1)
            Me.PanelControl1.Controls.Add(Me.RadioGroup1)
            Me.PanelControl1.Controls.Add(Me.LabelControl4)
            Me.PanelControl1.Controls.Add(Me.LabelControl5)
            Me.PanelControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(16980), EmbeddedData.ReadInt32(16984))
            Me.PanelControl1.Name = StringTable.GetString(94909)
            Me.PanelControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(16988), EmbeddedData.ReadInt32(16992))
            Me.PanelControl1.TabIndex = EmbeddedData.ReadInt32(16996)
            '
            'GroupControl1
            '
            Me.GroupControl1.Controls.Add(Me.ComboBoxEdit1)
            Me.GroupControl1.Controls.Add(Me.TextEdit1)
            Me.GroupControl1.Controls.Add(Me.TextEdit2)
            Me.GroupControl1.Controls.Add(Me.LabelControl1)
            Me.GroupControl1.Controls.Add(Me.LabelControl2)
            Me.GroupControl1.Controls.Add(Me.LabelControl3)
            Me.GroupControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17000), EmbeddedData.ReadInt32(17004))
            Me.GroupControl1.Name = StringTable.GetString(28062)
            Me.GroupControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17008), EmbeddedData.ReadInt32(17012))
            Me.GroupControl1.TabIndex = EmbeddedData.ReadInt32(17016)
            Me.GroupControl1.Text = StringTable.GetString(94922)
            '
            'ComboBoxEdit1
            '
            Me.ComboBoxEdit1.EditValue = StringTable.GetString(94981)
            Me.ComboBoxEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17020), EmbeddedData.ReadInt32(17024))
            Me.ComboBoxEdit1.Name = StringTable.GetString(95064)
            editorButtons = New DevExpress.XtraEditors.Controls.EditorButton(EmbeddedData.ReadInt32(17028) - 1) {}
            editorButtons(EmbeddedData.ReadInt32(17032)) = New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(17036), DevExpress.XtraEditors.Controls.ButtonPredefines))
            Me.ComboBoxEdit1.Properties.Buttons.AddRange(editorButtons)
            comboItems = New Object(EmbeddedData.ReadInt32(17040) - 1) {}
            comboItems(EmbeddedData.ReadInt32(17044)) = StringTable.GetString(95091)
            comboItems(EmbeddedData.ReadInt32(17048)) = StringTable.GetString(94981)
            comboItems(EmbeddedData.ReadInt32(17052)) = StringTable.GetString(95174)
            Me.ComboBoxEdit1.Properties.Items.AddRange(comboItems)
            Me.ComboBoxEdit1.Properties.TextEditStyle = CType(EmbeddedData.ReadInt32(17056), DevExpress.XtraEditors.Controls.TextEditStyles)
            Me.ComboBoxEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17060), EmbeddedData.ReadInt32(17064))
            Me.ComboBoxEdit1.TabIndex = EmbeddedData.ReadInt32(17068)
            Me.ComboBoxEdit1.Visible = EmbeddedData.ReadInt32(17072) <> 0
            '
            'TextEdit1
            '
            Me.TextEdit1.EditValue = StringTable.GetString(17421)
            Me.TextEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17076), EmbeddedData.ReadInt32(17080))
            Me.TextEdit1.Name = StringTable.GetString(95257)
            Me.TextEdit1.Properties.MaxLength = EmbeddedData.ReadInt32(17084)
            Me.TextEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17088), EmbeddedData.ReadInt32(17092))
            Me.TextEdit1.TabIndex = EmbeddedData.ReadInt32(17096)
            '
            'TextEdit2
            '
            Me.TextEdit2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17100), EmbeddedData.ReadInt32(17104))
            Me.TextEdit2.Name = StringTable.GetString(95280)
            Me.TextEdit2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17108), EmbeddedData.ReadInt32(17112))
            Me.TextEdit2.TabIndex = EmbeddedData.ReadInt32(17116)
            '
            'LabelControl1
            '
            Me.LabelControl1.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(17120) <> 0
            Me.LabelControl1.Appearance.TextOptions.HAlignment = CType(EmbeddedData.ReadInt32(17124), DevExpress.Utils.HorzAlignment)
            Me.LabelControl1.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(17128), DevExpress.Utils.VertAlignment)
            Me.LabelControl1.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(17132), DevExpress.Utils.WordWrap)
            Me.LabelControl1.AutoSizeMode = CType(EmbeddedData.ReadInt32(17136), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.LabelControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17140), EmbeddedData.ReadInt32(17144))
            Me.LabelControl1.Name = StringTable.GetString(26037)
            Me.LabelControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17148), EmbeddedData.ReadInt32(17152))
            Me.LabelControl1.TabIndex = EmbeddedData.ReadInt32(17156)
            Me.LabelControl1.Text = StringTable.GetString(95299)
            '
            'LabelControl2
            '
            Me.LabelControl2.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(17160) <> 0
            Me.LabelControl2.Appearance.TextOptions.HAlignment = CType(EmbeddedData.ReadInt32(17164), DevExpress.Utils.HorzAlignment)
            Me.LabelControl2.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(17168), DevExpress.Utils.VertAlignment)
            Me.LabelControl2.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(17172), DevExpress.Utils.WordWrap)
            Me.LabelControl2.AutoSizeMode = CType(EmbeddedData.ReadInt32(17176), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.LabelControl2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17180), EmbeddedData.ReadInt32(17184))
            Me.LabelControl2.Name = StringTable.GetString(28227)
            Me.LabelControl2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17188), EmbeddedData.ReadInt32(17192))
            Me.LabelControl2.TabIndex = EmbeddedData.ReadInt32(17196)
            Me.LabelControl2.Text = StringTable.GetString(95318)
            Me.LabelControl2.Visible = EmbeddedData.ReadInt32(17200) <> 0
            '
            'LabelControl3
            '
            Me.LabelControl3.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(17204) <> 0
            Me.LabelControl3.Appearance.TextOptions.HAlignment = CType(EmbeddedData.ReadInt32(17208), DevExpress.Utils.HorzAlignment)
            Me.LabelControl3.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(17212), DevExpress.Utils.VertAlignment)
            Me.LabelControl3.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(17216), DevExpress.Utils.WordWrap)
            Me.LabelControl3.AutoSizeMode = CType(EmbeddedData.ReadInt32(17220), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.LabelControl3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17224), EmbeddedData.ReadInt32(17228))
            Me.LabelControl3.Name = StringTable.GetString(33360)
            Me.LabelControl3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17232), EmbeddedData.ReadInt32(17236))
            Me.LabelControl3.TabIndex = EmbeddedData.ReadInt32(17240)
            Me.LabelControl3.Text = StringTable.GetString(95335)
            '
            'RadioGroup1
            '
            Me.RadioGroup1.EditValue = StringTable.GetString(95356)
            Me.RadioGroup1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17244), EmbeddedData.ReadInt32(17248))
            Me.RadioGroup1.Name = StringTable.GetString(95371)
            radioItems = New DevExpress.XtraEditors.Controls.RadioGroupItem(EmbeddedData.ReadInt32(17252) - 1) {}
            radioItems(EmbeddedData.ReadInt32(17256)) = New DevExpress.XtraEditors.Controls.RadioGroupItem(StringTable.GetString(95356), StringTable.GetString(95408))
            radioItems(EmbeddedData.ReadInt32(17260)) = New DevExpress.XtraEditors.Controls.RadioGroupItem(StringTable.GetString(95517), StringTable.GetString(95546))
            radioItems(EmbeddedData.ReadInt32(17264)) = New DevExpress.XtraEditors.Controls.RadioGroupItem(StringTable.GetString(14219), StringTable.GetString(95615))
            Me.RadioGroup1.Properties.Items.AddRange(radioItems)
            Me.RadioGroup1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17268), EmbeddedData.ReadInt32(17272))
            Me.RadioGroup1.TabIndex = EmbeddedData.ReadInt32(17276)
            '
            'LabelControl4
            '
            Me.LabelControl4.Appearance.Font = New System.Drawing.Font(StringTable.GetString(25292), EmbeddedData.ReadSingle(17280), CType(EmbeddedData.ReadInt32(17284), System.Drawing.FontStyle), CType(EmbeddedData.ReadInt32(17288), System.Drawing.GraphicsUnit), CByte(EmbeddedData.ReadInt32(17292)))
            Me.LabelControl4.Appearance.Options.UseFont = EmbeddedData.ReadInt32(17296) <> 0
            Me.LabelControl4.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(17300) <> 0
            Me.LabelControl4.Appearance.TextOptions.HAlignment = CType(EmbeddedData.ReadInt32(17304), DevExpress.Utils.HorzAlignment)
            Me.LabelControl4.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(17308), DevExpress.Utils.VertAlignment)
            Me.LabelControl4.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(17312), DevExpress.Utils.WordWrap)
            Me.LabelControl4.AutoSizeMode = CType(EmbeddedData.ReadInt32(17316), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.LabelControl4.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17320), EmbeddedData.ReadInt32(17324))
            Me.LabelControl4.Name = StringTable.GetString(28854)
            Me.LabelControl4.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17328), EmbeddedData.ReadInt32(17332))
            Me.LabelControl4.TabIndex = EmbeddedData.ReadInt32(17336)
            Me.LabelControl4.Text = StringTable.GetString(95654)
            '
            'LabelControl5
            '
            Me.LabelControl5.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(17340) <> 0
            Me.LabelControl5.Appearance.TextOptions.HAlignment = CType(EmbeddedData.ReadInt32(17344), DevExpress.Utils.HorzAlignment)
            Me.LabelControl5.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(17348), DevExpress.Utils.VertAlignment)
            Me.LabelControl5.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(17352), DevExpress.Utils.WordWrap)
            Me.LabelControl5.AutoSizeMode = CType(EmbeddedData.ReadInt32(17356), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.LabelControl5.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17360), EmbeddedData.ReadInt32(17364))
            Me.LabelControl5.Name = StringTable.GetString(33267)
            Me.LabelControl5.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17368), EmbeddedData.ReadInt32(17372))
            Me.LabelControl5.TabIndex = EmbeddedData.ReadInt32(17376)
            Me.LabelControl5.Text = StringTable.GetString(95719)
            '
            'LabelControl6
            '
            Me.LabelControl6.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17380), EmbeddedData.ReadInt32(17384))
            Me.LabelControl6.Name = StringTable.GetString(95834)
            Me.LabelControl6.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17388), EmbeddedData.ReadInt32(17392))
            Me.LabelControl6.TabIndex = EmbeddedData.ReadInt32(17396)
            Me.LabelControl6.Text = StringTable.GetString(21255)
            Me.LabelControl6.Visible = EmbeddedData.ReadInt32(17400) <> 0
            '
            'PanelControl2
            '
            Me.PanelControl2.Controls.Add(Me.LabelControl7)
            Me.PanelControl2.Controls.Add(Me.LabelControl8)
            Me.PanelControl2.Controls.Add(Me.ProgressBarControl1)
            Me.PanelControl2.Controls.Add(Me.LabelControl9)
            Me.PanelControl2.Controls.Add(Me.LabelControl10)
            Me.PanelControl2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17404), EmbeddedData.ReadInt32(17408))
            Me.PanelControl2.Name = StringTable.GetString(95843)
            Me.PanelControl2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17412), EmbeddedData.ReadInt32(17416))
            Me.PanelControl2.TabIndex = EmbeddedData.ReadInt32(17420)
            Me.PanelControl2.Visible = EmbeddedData.ReadInt32(17424) <> 0
            '
            'LabelControl7
            '
            Me.LabelControl7.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17428), EmbeddedData.ReadInt32(17432))
            Me.LabelControl7.Name = StringTable.GetString(95856)
            Me.LabelControl7.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17436), EmbeddedData.ReadInt32(17440))
            Me.LabelControl7.TabIndex = EmbeddedData.ReadInt32(17444)
            Me.LabelControl7.Text = StringTable.GetString(95879)
            Me.LabelControl7.Visible = EmbeddedData.ReadInt32(17448) <> 0
            '
            'LabelControl8
            '
            Me.LabelControl8.Appearance.Font = New System.Drawing.Font(StringTable.GetString(25292), EmbeddedData.ReadSingle(17452), CType(EmbeddedData.ReadInt32(17456), System.Drawing.FontStyle), CType(EmbeddedData.ReadInt32(17460), System.Drawing.GraphicsUnit), CByte(EmbeddedData.ReadInt32(17464)))
            Me.LabelControl8.Appearance.Options.UseFont = EmbeddedData.ReadInt32(17468) <> 0
            Me.LabelControl8.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(17472) <> 0
            Me.LabelControl8.Appearance.TextOptions.HAlignment = CType(EmbeddedData.ReadInt32(17476), DevExpress.Utils.HorzAlignment)
            Me.LabelControl8.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(17480), DevExpress.Utils.VertAlignment)
            Me.LabelControl8.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(17484), DevExpress.Utils.WordWrap)
            Me.LabelControl8.AutoSizeMode = CType(EmbeddedData.ReadInt32(17488), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.LabelControl8.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17492), EmbeddedData.ReadInt32(17496))
            Me.LabelControl8.Name = StringTable.GetString(29182)
            Me.LabelControl8.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17500), EmbeddedData.ReadInt32(17504))
            Me.LabelControl8.TabIndex = EmbeddedData.ReadInt32(17508)
            Me.LabelControl8.Text = StringTable.GetString(95654)
            '
            'ProgressBarControl1
            '
            Me.ProgressBarControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17512), EmbeddedData.ReadInt32(17516))
            Me.ProgressBarControl1.Name = StringTable.GetString(95908)
            Me.ProgressBarControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17520), EmbeddedData.ReadInt32(17524))
            Me.ProgressBarControl1.TabIndex = EmbeddedData.ReadInt32(17528)
            Me.ProgressBarControl1.Visible = EmbeddedData.ReadInt32(17532) <> 0
            '
            'LabelControl9
            '
            Me.LabelControl9.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(17536) <> 0
            Me.LabelControl9.Appearance.TextOptions.HAlignment = CType(EmbeddedData.ReadInt32(17540), DevExpress.Utils.HorzAlignment)
            Me.LabelControl9.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(17544), DevExpress.Utils.VertAlignment)
            Me.LabelControl9.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(17548), DevExpress.Utils.WordWrap)
            Me.LabelControl9.AutoSizeMode = CType(EmbeddedData.ReadInt32(17552), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.LabelControl9.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17556), EmbeddedData.ReadInt32(17560))
            Me.LabelControl9.Name = StringTable.GetString(29100)
            Me.LabelControl9.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17564), EmbeddedData.ReadInt32(17568))
            Me.LabelControl9.TabIndex = EmbeddedData.ReadInt32(17572)
            Me.LabelControl9.Text = StringTable.GetString(95947)
            Me.LabelControl9.Visible = EmbeddedData.ReadInt32(17576) <> 0
            '
            'LabelControl10
            '
            Me.LabelControl10.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(17580) <> 0
            Me.LabelControl10.Appearance.TextOptions.HAlignment = CType(EmbeddedData.ReadInt32(17584), DevExpress.Utils.HorzAlignment)
            Me.LabelControl10.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(17588), DevExpress.Utils.VertAlignment)
            Me.LabelControl10.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(17592), DevExpress.Utils.WordWrap)
            Me.LabelControl10.AutoSizeMode = CType(EmbeddedData.ReadInt32(17596), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.LabelControl10.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17600), EmbeddedData.ReadInt32(17604))
            Me.LabelControl10.Name = StringTable.GetString(31789)
            Me.LabelControl10.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17608), EmbeddedData.ReadInt32(17612))
            Me.LabelControl10.TabIndex = EmbeddedData.ReadInt32(17616)
            Me.LabelControl10.Text = StringTable.GetString(96032)
            '
            'PanelControl3
            '
            Me.PanelControl3.Controls.Add(Me.LabelControl11)
            Me.PanelControl3.Controls.Add(Me.LabelControl12)
            Me.PanelControl3.Controls.Add(Me.LabelControl13)
            Me.PanelControl3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17620), EmbeddedData.ReadInt32(17624))
            Me.PanelControl3.Name = StringTable.GetString(96093)
            Me.PanelControl3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17628), EmbeddedData.ReadInt32(17632))
            Me.PanelControl3.TabIndex = EmbeddedData.ReadInt32(17636)
            Me.PanelControl3.Visible = EmbeddedData.ReadInt32(17640) <> 0
            '
            'LabelControl11
            '
            Me.LabelControl11.Appearance.Font = New System.Drawing.Font(StringTable.GetString(25292), EmbeddedData.ReadSingle(17644), CType(EmbeddedData.ReadInt32(17648), System.Drawing.FontStyle), CType(EmbeddedData.ReadInt32(17652), System.Drawing.GraphicsUnit), CByte(EmbeddedData.ReadInt32(17656)))
            Me.LabelControl11.Appearance.Options.UseFont = EmbeddedData.ReadInt32(17660) <> 0
            Me.LabelControl11.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(17664) <> 0
            Me.LabelControl11.Appearance.TextOptions.HAlignment = CType(EmbeddedData.ReadInt32(17668), DevExpress.Utils.HorzAlignment)
            Me.LabelControl11.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(17672), DevExpress.Utils.VertAlignment)
            Me.LabelControl11.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(17676), DevExpress.Utils.WordWrap)
            Me.LabelControl11.AutoSizeMode = CType(EmbeddedData.ReadInt32(17680), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.LabelControl11.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17684), EmbeddedData.ReadInt32(17688))
            Me.LabelControl11.Name = StringTable.GetString(26085)
            Me.LabelControl11.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17692), EmbeddedData.ReadInt32(17696))
            Me.LabelControl11.TabIndex = EmbeddedData.ReadInt32(17700)
            Me.LabelControl11.Text = StringTable.GetString(95654)
            '
            'LabelControl12
            '
            Me.LabelControl12.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(17704) <> 0
            Me.LabelControl12.Appearance.TextOptions.HAlignment = CType(EmbeddedData.ReadInt32(17708), DevExpress.Utils.HorzAlignment)
            Me.LabelControl12.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(17712), DevExpress.Utils.VertAlignment)
            Me.LabelControl12.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(17716), DevExpress.Utils.WordWrap)
            Me.LabelControl12.AutoSizeMode = CType(EmbeddedData.ReadInt32(17720), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.LabelControl12.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17724), EmbeddedData.ReadInt32(17728))
            Me.LabelControl12.Name = StringTable.GetString(26846)
            Me.LabelControl12.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17732), EmbeddedData.ReadInt32(17736))
            Me.LabelControl12.TabIndex = EmbeddedData.ReadInt32(17740)
            Me.LabelControl12.Text = StringTable.GetString(95947)
            Me.LabelControl12.Visible = EmbeddedData.ReadInt32(17744) <> 0
            '
            'LabelControl13
            '
            Me.LabelControl13.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(17748) <> 0
            Me.LabelControl13.Appearance.TextOptions.HAlignment = CType(EmbeddedData.ReadInt32(17752), DevExpress.Utils.HorzAlignment)
            Me.LabelControl13.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(17756), DevExpress.Utils.VertAlignment)
            Me.LabelControl13.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(17760), DevExpress.Utils.WordWrap)
            Me.LabelControl13.AutoSizeMode = CType(EmbeddedData.ReadInt32(17764), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.LabelControl13.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17768), EmbeddedData.ReadInt32(17772))
            Me.LabelControl13.Name = StringTable.GetString(28295)
            Me.LabelControl13.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17776), EmbeddedData.ReadInt32(17780))
            Me.LabelControl13.TabIndex = EmbeddedData.ReadInt32(17784)
            Me.LabelControl13.Text = StringTable.GetString(96106)
            '
            'PanelControl4
            '
            Me.PanelControl4.Controls.Add(Me.LabelControl14)
            Me.PanelControl4.Controls.Add(Me.LabelControl15)
            Me.PanelControl4.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17788), EmbeddedData.ReadInt32(17792))
            Me.PanelControl4.Name = StringTable.GetString(96177)
            Me.PanelControl4.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17796), EmbeddedData.ReadInt32(17800))
            Me.PanelControl4.TabIndex = EmbeddedData.ReadInt32(17804)
            Me.PanelControl4.Visible = EmbeddedData.ReadInt32(17808) <> 0
            '
            'LabelControl14
            '
            Me.LabelControl14.Appearance.Font = New System.Drawing.Font(StringTable.GetString(25292), EmbeddedData.ReadSingle(17812), CType(EmbeddedData.ReadInt32(17816), System.Drawing.FontStyle), CType(EmbeddedData.ReadInt32(17820), System.Drawing.GraphicsUnit), CByte(EmbeddedData.ReadInt32(17824)))
            Me.LabelControl14.Appearance.Options.UseFont = EmbeddedData.ReadInt32(17828) <> 0
            Me.LabelControl14.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(17832) <> 0
            Me.LabelControl14.Appearance.TextOptions.HAlignment = CType(EmbeddedData.ReadInt32(17836), DevExpress.Utils.HorzAlignment)
            Me.LabelControl14.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(17840), DevExpress.Utils.VertAlignment)
            Me.LabelControl14.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(17844), DevExpress.Utils.WordWrap)
            Me.LabelControl14.AutoSizeMode = CType(EmbeddedData.ReadInt32(17848), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.LabelControl14.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17852), EmbeddedData.ReadInt32(17856))
            Me.LabelControl14.Name = StringTable.GetString(29246)
            Me.LabelControl14.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17860), EmbeddedData.ReadInt32(17864))
            Me.LabelControl14.TabIndex = EmbeddedData.ReadInt32(17868)
            Me.LabelControl14.Text = StringTable.GetString(95654)
            '
            'LabelControl15
            '
            Me.LabelControl15.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(17872) <> 0
            Me.LabelControl15.Appearance.TextOptions.HAlignment = CType(EmbeddedData.ReadInt32(17876), DevExpress.Utils.HorzAlignment)
            Me.LabelControl15.Appearance.TextOptions.VAlignment = CType(EmbeddedData.ReadInt32(17880), DevExpress.Utils.VertAlignment)
            Me.LabelControl15.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(17884), DevExpress.Utils.WordWrap)
            Me.LabelControl15.AutoSizeMode = CType(EmbeddedData.ReadInt32(17888), DevExpress.XtraEditors.LabelAutoSizeMode)
            Me.LabelControl15.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(17892), EmbeddedData.ReadInt32(17896))
            Me.LabelControl15.Name = StringTable.GetString(96190)
            Me.LabelControl15.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(17900), EmbeddedData.ReadInt32(17904))
            Me.LabelControl15.TabIndex = EmbeddedData.ReadInt32(17908)
            '
            'DownloadForm
            '
            Me.AcceptButton = Me.SimpleButton2
            Me.AutoScaleDimensions = New System.Drawing.SizeF(EmbeddedData.ReadSingle(17912), EmbeddedData.ReadSingle(17916))
            Me.AutoScaleMode = CType(EmbeddedData.ReadInt32(17920), System.Windows.Forms.AutoScaleMode)
            Me.ClientSize = New System.Drawing.Size(EmbeddedData.ReadInt32(17924), EmbeddedData.ReadInt32(17928))
            Me.Controls.Add(Me.LabelControl6)
            Me.Controls.Add(Me.PanelControl4)
            Me.Controls.Add(Me.PanelControl3)
            Me.Controls.Add(Me.PanelControl2)
            Me.Controls.Add(Me.PanelControl1)
            Me.Controls.Add(Me.SimpleButton1)
            Me.Controls.Add(Me.SimpleButton2)
            Me.Controls.Add(Me.SimpleButton3)
            Me.Controls.Add(Me.PictureEdit1)
            Me.FormBorderStyle = CType(EmbeddedData.ReadInt32(17932), System.Windows.Forms.FormBorderStyle)
            Me.Name = StringTable.GetString(96231)
            Me.StartPosition = CType(EmbeddedData.ReadInt32(17936), System.Windows.Forms.FormStartPosition)
            Me.Text = StringTable.GetString(31997)
            CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.PanelControl1.ResumeLayout(EmbeddedData.ReadInt32(17940) <> 0)
            CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupControl1.ResumeLayout(EmbeddedData.ReadInt32(17944) <> 0)
            CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.RadioGroup1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
            Me.PanelControl2.ResumeLayout(EmbeddedData.ReadInt32(17948) <> 0)
            Me.PanelControl2.PerformLayout()
            CType(Me.ProgressBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
            Me.PanelControl3.ResumeLayout(EmbeddedData.ReadInt32(17952) <> 0)
            CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
            Me.PanelControl4.ResumeLayout(EmbeddedData.ReadInt32(17956) <> 0)
            Me.ResumeLayout(EmbeddedData.ReadInt32(17960) <> 0)
            Me.PerformLayout()
        Catch ex As Exception
            ExceptionReporter.HandleFormError(ex, Me, resources)
            Throw
        End Try
    End Sub

    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DownloadButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents TextEdit1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroup1 As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ProgressBarControl1 As DevExpress.XtraEditors.ProgressBarControl
    Private ActionButton As DevExpress.XtraEditors.SimpleButton
    Private OpenButton As DevExpress.XtraEditors.SimpleButton
    Private SecondaryButton As DevExpress.XtraEditors.SimpleButton
    Private CaptionButton As DevExpress.XtraEditors.SimpleButton
    Private ExitButton As DevExpress.XtraEditors.SimpleButton
    Private StepPanel1 As DevExpress.XtraEditors.PanelControl
    Private StepPanel2 As DevExpress.XtraEditors.PanelControl
    Private StepPanel3 As DevExpress.XtraEditors.PanelControl
    Private StepPanel4 As DevExpress.XtraEditors.PanelControl
    Private OptionsPanel As DevExpress.XtraEditors.GroupControl
    Private VersionSelector As DevExpress.XtraEditors.ComboBoxEdit
    Private OptionControl2 As DevExpress.XtraEditors.ComboBoxEdit
    Private ModeSelector As DevExpress.XtraEditors.RadioGroup
    Private DownloadProgressBar As DevExpress.XtraEditors.ProgressBarControl
    Private DownloadProgress As DevExpress.XtraEditors.ProgressBarControl
    Private PathEdit As DevExpress.XtraEditors.TextEdit
    Private txtSearch As DevExpress.XtraEditors.TextEdit
    Private InputEdit As DevExpress.XtraEditors.TextEdit
    Private cboField As DevExpress.XtraEditors.TextEdit
    Private OptionControl1 As DevExpress.XtraEditors.LabelControl
    Private InputLabel As DevExpress.XtraEditors.LabelControl
    Private ProgressLabel As DevExpress.XtraEditors.LabelControl
    Private prgStatus As DevExpress.XtraEditors.LabelControl
    Private DownloadStatusLabel As DevExpress.XtraEditors.LabelControl
    Private ResultLabel As DevExpress.XtraEditors.LabelControl
End Class
