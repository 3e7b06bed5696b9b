Partial Public NotInheritable Class EntryDialog
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim editorButtons As DevExpress.XtraEditors.Controls.EditorButton()
        Dim gridColumns As DevExpress.XtraGrid.Columns.GridColumn()
        Dim comboItems As Object()
        Try
            Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
            Me.SearchLookUpEdit1 = New DevExpress.XtraEditors.SearchLookUpEdit()
            Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
            Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
            Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
            Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
            Me.TextEdit2 = New DevExpress.XtraEditors.TextEdit()
            Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
            Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
            Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
            Me.TextEdit3 = New DevExpress.XtraEditors.TextEdit()
            Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
            Me.SearchLookUpEdit2 = New DevExpress.XtraEditors.SearchLookUpEdit()
            Me.SearchLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
            Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
            Me.SearchLookUpEdit3View = New DevExpress.XtraGrid.Views.Grid.GridView()
            Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.SearchLookUpEdit3 = New DevExpress.XtraEditors.SearchLookUpEdit()
            Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
            Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
            CType(Me.SearchLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.SearchLookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.SearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.SearchLookUpEdit3View, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.SearchLookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'LabelControl1
            '
            Me.LabelControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(58696), EmbeddedData.ReadInt32(58700))
            Me.LabelControl1.Name = StringTable.GetString(28854)
            Me.LabelControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(58704), EmbeddedData.ReadInt32(58708))
            Me.LabelControl1.TabIndex = EmbeddedData.ReadInt32(58712)
            Me.LabelControl1.Text = StringTable.GetString(321242)
            '
            'LabelControl2
            '
            Me.LabelControl2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(58716), EmbeddedData.ReadInt32(58720))
            Me.LabelControl2.Name = StringTable.GetString(31789)
            Me.LabelControl2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(58724), EmbeddedData.ReadInt32(58728))
            Me.LabelControl2.TabIndex = EmbeddedData.ReadInt32(58732)
            Me.LabelControl2.Text = StringTable.GetString(20593)
            '
            'LabelControl3
            '
            Me.LabelControl3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(58736), EmbeddedData.ReadInt32(58740))
            Me.LabelControl3.Name = StringTable.GetString(29182)
            Me.LabelControl3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(58744), EmbeddedData.ReadInt32(58748))
            Me.LabelControl3.TabIndex = EmbeddedData.ReadInt32(58752)
            Me.LabelControl3.Text = StringTable.GetString(85424)
            '
            'LabelControl4
            '
            Me.LabelControl4.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(58756), EmbeddedData.ReadInt32(58760))
            Me.LabelControl4.Name = StringTable.GetString(29100)
            Me.LabelControl4.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(58764), EmbeddedData.ReadInt32(58768))
            Me.LabelControl4.TabIndex = EmbeddedData.ReadInt32(58772)
            Me.LabelControl4.Text = StringTable.GetString(321267)
            '
            'LabelControl5
            '
            Me.LabelControl5.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(58776), EmbeddedData.ReadInt32(58780))
            Me.LabelControl5.Name = StringTable.GetString(29246)
            Me.LabelControl5.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(58784), EmbeddedData.ReadInt32(58788))
            Me.LabelControl5.TabIndex = EmbeddedData.ReadInt32(58792)
            Me.LabelControl5.Text = StringTable.GetString(321294)
            '
            'SearchLookUpEdit1
            '
            Me.SearchLookUpEdit1.EditValue = CShort(EmbeddedData.ReadInt32(58796))
            Me.SearchLookUpEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(58800), EmbeddedData.ReadInt32(58804))
            Me.SearchLookUpEdit1.Name = StringTable.GetString(53217)
            editorButtons = New DevExpress.XtraEditors.Controls.EditorButton(EmbeddedData.ReadInt32(58808) - 1) {}
            editorButtons(EmbeddedData.ReadInt32(58812)) = New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(58816), DevExpress.XtraEditors.Controls.ButtonPredefines))
            Me.SearchLookUpEdit1.Properties.Buttons.AddRange(editorButtons)
            Me.SearchLookUpEdit1.Properties.DisplayMember = StringTable.GetString(26695)
            Me.SearchLookUpEdit1.Properties.NullText = StringTable.GetString(199443)
            Me.SearchLookUpEdit1.Properties.PopupView = Me.SearchLookUpEdit1View
            Me.SearchLookUpEdit1.Properties.ValueMember = StringTable.GetString(20649)
            Me.SearchLookUpEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(58820), EmbeddedData.ReadInt32(58824))
            Me.SearchLookUpEdit1.TabIndex = EmbeddedData.ReadInt32(58828)
            '
            'SearchLookUpEdit1View
            '
            gridColumns = New DevExpress.XtraGrid.Columns.GridColumn(EmbeddedData.ReadInt32(58832) - 1) {}
            gridColumns(EmbeddedData.ReadInt32(58836)) = Me.GridColumn1
            gridColumns(EmbeddedData.ReadInt32(58840)) = Me.GridColumn2
            gridColumns(EmbeddedData.ReadInt32(58844)) = Me.GridColumn3
            Me.SearchLookUpEdit1View.Columns.AddRange(gridColumns)
            Me.SearchLookUpEdit1View.FocusRectStyle = CType(EmbeddedData.ReadInt32(58848), DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle)
            Me.SearchLookUpEdit1View.Name = StringTable.GetString(321305)
            Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = EmbeddedData.ReadInt32(58852) <> 0
            Me.SearchLookUpEdit1View.OptionsView.ShowAutoFilterRow = EmbeddedData.ReadInt32(58856) <> 0
            Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = EmbeddedData.ReadInt32(58860) <> 0
            '
            'GridColumn1
            '
            Me.GridColumn1.Caption = StringTable.GetString(20649)
            Me.GridColumn1.FieldName = StringTable.GetString(20649)
            Me.GridColumn1.Name = StringTable.GetString(16760)
            '
            'GridColumn2
            '
            Me.GridColumn2.Caption = StringTable.GetString(26695)
            Me.GridColumn2.FieldName = StringTable.GetString(26695)
            Me.GridColumn2.Name = StringTable.GetString(16827)
            Me.GridColumn2.Visible = EmbeddedData.ReadInt32(58864) <> 0
            Me.GridColumn2.VisibleIndex = EmbeddedData.ReadInt32(58868)
            '
            'GridColumn3
            '
            Me.GridColumn3.Caption = StringTable.GetString(25916)
            Me.GridColumn3.FieldName = StringTable.GetString(20632)
            Me.GridColumn3.Name = StringTable.GetString(16888)
            Me.GridColumn3.Visible = EmbeddedData.ReadInt32(58872) <> 0
            Me.GridColumn3.VisibleIndex = EmbeddedData.ReadInt32(58876)
            '
            'DateEdit1
            '
            Me.DateEdit1.EditValue = SessionSettings.Value
            Me.DateEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(58880), EmbeddedData.ReadInt32(58884))
            Me.DateEdit1.Name = StringTable.GetString(321348)
            editorButtons = New DevExpress.XtraEditors.Controls.EditorButton(EmbeddedData.ReadInt32(58888) - 1) {}
            editorButtons(EmbeddedData.ReadInt32(58892)) = New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(58896), DevExpress.XtraEditors.Controls.ButtonPredefines))
            Me.DateEdit1.Properties.Buttons.AddRange(editorButtons)
            editorButtons = New DevExpress.XtraEditors.Controls.EditorButton(EmbeddedData.ReadInt32(58900) - 1) {}
            editorButtons(EmbeddedData.ReadInt32(58904)) = New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(58908), DevExpress.XtraEditors.Controls.ButtonPredefines))
            Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(editorButtons)
            Me.DateEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(58912), EmbeddedData.ReadInt32(58916))
            Me.DateEdit1.TabIndex = EmbeddedData.ReadInt32(58920)
            '
            'TextEdit1
            '
            Me.TextEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(58924), EmbeddedData.ReadInt32(58928))
            Me.TextEdit1.Name = StringTable.GetString(321365)
            Me.TextEdit1.Properties.MaxLength = EmbeddedData.ReadInt32(58932)
            Me.TextEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(58936), EmbeddedData.ReadInt32(58940))
            Me.TextEdit1.TabIndex = EmbeddedData.ReadInt32(58944)
            '
            'ComboBoxEdit1
            '
            Me.ComboBoxEdit1.EditValue = StringTable.GetString(321388)
            Me.ComboBoxEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(58948), EmbeddedData.ReadInt32(58952))
            Me.ComboBoxEdit1.Name = StringTable.GetString(101034)
            editorButtons = New DevExpress.XtraEditors.Controls.EditorButton(EmbeddedData.ReadInt32(58956) - 1) {}
            editorButtons(EmbeddedData.ReadInt32(58960)) = New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(58964), DevExpress.XtraEditors.Controls.ButtonPredefines))
            Me.ComboBoxEdit1.Properties.Buttons.AddRange(editorButtons)
            comboItems = New Object(EmbeddedData.ReadInt32(58968) - 1) {}
            comboItems(EmbeddedData.ReadInt32(58972)) = StringTable.GetString(321388)
            comboItems(EmbeddedData.ReadInt32(58976)) = StringTable.GetString(321399)
            Me.ComboBoxEdit1.Properties.Items.AddRange(comboItems)
            Me.ComboBoxEdit1.Properties.TextEditStyle = CType(EmbeddedData.ReadInt32(58980), DevExpress.XtraEditors.Controls.TextEditStyles)
            Me.ComboBoxEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(58984), EmbeddedData.ReadInt32(58988))
            Me.ComboBoxEdit1.TabIndex = EmbeddedData.ReadInt32(58992)
            '
            'TextEdit2
            '
            Me.TextEdit2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(58996), EmbeddedData.ReadInt32(59000))
            Me.TextEdit2.Name = StringTable.GetString(321410)
            Me.TextEdit2.Properties.Mask.BeepOnError = EmbeddedData.ReadInt32(59004) <> 0
            Me.TextEdit2.Properties.Mask.EditMask = StringTable.GetString(321427)
            Me.TextEdit2.Properties.Mask.MaskType = CType(EmbeddedData.ReadInt32(59008), DevExpress.XtraEditors.Mask.MaskType)
            Me.TextEdit2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(59012), EmbeddedData.ReadInt32(59016))
            Me.TextEdit2.TabIndex = EmbeddedData.ReadInt32(59020)
            '
            'SimpleButton1
            '
            Me.SimpleButton1.Anchor = CType(EmbeddedData.ReadInt32(59024), System.Windows.Forms.AnchorStyles)
            Me.SimpleButton1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(59028), EmbeddedData.ReadInt32(59032))
            Me.SimpleButton1.Name = StringTable.GetString(23565)
            Me.SimpleButton1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(59036), EmbeddedData.ReadInt32(59040))
            Me.SimpleButton1.TabIndex = EmbeddedData.ReadInt32(59044)
            Me.SimpleButton1.Text = StringTable.GetString(23584)
            '
            'SimpleButton2
            '
            Me.SimpleButton2.Anchor = CType(EmbeddedData.ReadInt32(59048), System.Windows.Forms.AnchorStyles)
            Me.SimpleButton2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(59052), EmbeddedData.ReadInt32(59056))
            Me.SimpleButton2.Name = StringTable.GetString(57395)
            Me.SimpleButton2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(59060), EmbeddedData.ReadInt32(59064))
            Me.SimpleButton2.TabIndex = EmbeddedData.ReadInt32(59068)
            Me.SimpleButton2.Text = StringTable.GetString(57412)
            '
            'LabelControl6
            '
            Me.LabelControl6.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(59072), EmbeddedData.ReadInt32(59076))
            Me.LabelControl6.Name = StringTable.GetString(33360)
            Me.LabelControl6.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(59080), EmbeddedData.ReadInt32(59084))
            Me.LabelControl6.TabIndex = EmbeddedData.ReadInt32(59088)
            Me.LabelControl6.Text = StringTable.GetString(25916)
            '
            'TextEdit3
            '
            Me.TextEdit3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(59092), EmbeddedData.ReadInt32(59096))
            Me.TextEdit3.Name = StringTable.GetString(59697)
            Me.TextEdit3.Properties.MaxLength = EmbeddedData.ReadInt32(59100)
            Me.TextEdit3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(59104), EmbeddedData.ReadInt32(59108))
            Me.TextEdit3.TabIndex = EmbeddedData.ReadInt32(59112)
            '
            'LabelControl7
            '
            Me.LabelControl7.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(59116), EmbeddedData.ReadInt32(59120))
            Me.LabelControl7.Name = StringTable.GetString(33267)
            Me.LabelControl7.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(59124), EmbeddedData.ReadInt32(59128))
            Me.LabelControl7.TabIndex = EmbeddedData.ReadInt32(59132)
            Me.LabelControl7.Text = StringTable.GetString(321432)
            '
            'SearchLookUpEdit2
            '
            Me.SearchLookUpEdit2.EditValue = EmbeddedData.ReadInt32(59136)
            Me.SearchLookUpEdit2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(59140), EmbeddedData.ReadInt32(59144))
            Me.SearchLookUpEdit2.Name = StringTable.GetString(321457)
            editorButtons = New DevExpress.XtraEditors.Controls.EditorButton(EmbeddedData.ReadInt32(59148) - 1) {}
            editorButtons(EmbeddedData.ReadInt32(59152)) = New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(59156), DevExpress.XtraEditors.Controls.ButtonPredefines))
            Me.SearchLookUpEdit2.Properties.Buttons.AddRange(editorButtons)
            Me.SearchLookUpEdit2.Properties.DisplayMember = StringTable.GetString(20632)
            Me.SearchLookUpEdit2.Properties.NullText = StringTable.GetString(321484)
            Me.SearchLookUpEdit2.Properties.PopupView = Me.SearchLookUpEdit2View
            Me.SearchLookUpEdit2.Properties.ValueMember = StringTable.GetString(20649)
            Me.SearchLookUpEdit2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(59160), EmbeddedData.ReadInt32(59164))
            Me.SearchLookUpEdit2.TabIndex = EmbeddedData.ReadInt32(59168)
            '
            'SearchLookUpEdit2View
            '
            gridColumns = New DevExpress.XtraGrid.Columns.GridColumn(EmbeddedData.ReadInt32(59172) - 1) {}
            gridColumns(EmbeddedData.ReadInt32(59176)) = Me.GridColumn4
            gridColumns(EmbeddedData.ReadInt32(59180)) = Me.GridColumn5
            Me.SearchLookUpEdit2View.Columns.AddRange(gridColumns)
            Me.SearchLookUpEdit2View.FocusRectStyle = CType(EmbeddedData.ReadInt32(59184), DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle)
            Me.SearchLookUpEdit2View.Name = StringTable.GetString(13958)
            Me.SearchLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = EmbeddedData.ReadInt32(59188) <> 0
            Me.SearchLookUpEdit2View.OptionsView.ShowAutoFilterRow = EmbeddedData.ReadInt32(59192) <> 0
            Me.SearchLookUpEdit2View.OptionsView.ShowGroupPanel = EmbeddedData.ReadInt32(59196) <> 0
            '
            'GridColumn4
            '
            Me.GridColumn4.Caption = StringTable.GetString(321432)
            Me.GridColumn4.FieldName = StringTable.GetString(20649)
            Me.GridColumn4.Name = StringTable.GetString(25933)
            '
            'GridColumn5
            '
            Me.GridColumn5.Caption = StringTable.GetString(25916)
            Me.GridColumn5.FieldName = StringTable.GetString(20632)
            Me.GridColumn5.Name = StringTable.GetString(26014)
            Me.GridColumn5.Visible = EmbeddedData.ReadInt32(59200) <> 0
            Me.GridColumn5.VisibleIndex = EmbeddedData.ReadInt32(59204)
            '
            'LabelControl8
            '
            Me.LabelControl8.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(59208), EmbeddedData.ReadInt32(59212))
            Me.LabelControl8.Name = StringTable.GetString(26085)
            Me.LabelControl8.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(59216), EmbeddedData.ReadInt32(59220))
            Me.LabelControl8.TabIndex = EmbeddedData.ReadInt32(59224)
            Me.LabelControl8.Text = StringTable.GetString(321531)
            '
            'SearchLookUpEdit3View
            '
            gridColumns = New DevExpress.XtraGrid.Columns.GridColumn(EmbeddedData.ReadInt32(59228) - 1) {}
            gridColumns(EmbeddedData.ReadInt32(59232)) = Me.GridColumn6
            gridColumns(EmbeddedData.ReadInt32(59236)) = Me.GridColumn7
            gridColumns(EmbeddedData.ReadInt32(59240)) = Me.GridColumn8
            gridColumns(EmbeddedData.ReadInt32(59244)) = Me.GridColumn9
            gridColumns(EmbeddedData.ReadInt32(59248)) = Me.GridColumn10
            Me.SearchLookUpEdit3View.Columns.AddRange(gridColumns)
            Me.SearchLookUpEdit3View.FocusRectStyle = CType(EmbeddedData.ReadInt32(59252), DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle)
            Me.SearchLookUpEdit3View.Name = StringTable.GetString(27249)
            Me.SearchLookUpEdit3View.OptionsSelection.EnableAppearanceFocusedCell = EmbeddedData.ReadInt32(59256) <> 0
            Me.SearchLookUpEdit3View.OptionsView.ShowAutoFilterRow = EmbeddedData.ReadInt32(59260) <> 0
            Me.SearchLookUpEdit3View.OptionsView.ShowGroupPanel = EmbeddedData.ReadInt32(59264) <> 0
            '
            'GridColumn6
            '
            Me.GridColumn6.Caption = StringTable.GetString(16732)
            Me.GridColumn6.FieldName = StringTable.GetString(16747)
            Me.GridColumn6.Name = StringTable.GetString(16955)
            Me.GridColumn6.Visible = EmbeddedData.ReadInt32(59268) <> 0
            Me.GridColumn6.VisibleIndex = EmbeddedData.ReadInt32(59272)
            '
            'GridColumn7
            '
            Me.GridColumn7.Caption = StringTable.GetString(16783)
            Me.GridColumn7.FieldName = StringTable.GetString(16806)
            Me.GridColumn7.Name = StringTable.GetString(26622)
            Me.GridColumn7.Visible = EmbeddedData.ReadInt32(59276) <> 0
            Me.GridColumn7.VisibleIndex = EmbeddedData.ReadInt32(59280)
            '
            'GridColumn8
            '
            Me.GridColumn8.Caption = StringTable.GetString(16850)
            Me.GridColumn8.FieldName = StringTable.GetString(16869)
            Me.GridColumn8.Name = StringTable.GetString(26706)
            Me.GridColumn8.Visible = EmbeddedData.ReadInt32(59284) <> 0
            Me.GridColumn8.VisibleIndex = EmbeddedData.ReadInt32(59288)
            '
            'GridColumn9
            '
            Me.GridColumn9.Caption = StringTable.GetString(16911)
            Me.GridColumn9.FieldName = StringTable.GetString(16934)
            Me.GridColumn9.Name = StringTable.GetString(26776)
            Me.GridColumn9.Visible = EmbeddedData.ReadInt32(59292) <> 0
            Me.GridColumn9.VisibleIndex = EmbeddedData.ReadInt32(59296)
            '
            'GridColumn10
            '
            Me.GridColumn10.Caption = StringTable.GetString(31292)
            Me.GridColumn10.FieldName = StringTable.GetString(35411)
            Me.GridColumn10.Name = StringTable.GetString(26645)
            Me.GridColumn10.Visible = EmbeddedData.ReadInt32(59300) <> 0
            Me.GridColumn10.VisibleIndex = EmbeddedData.ReadInt32(59304)
            '
            'SearchLookUpEdit3
            '
            Me.SearchLookUpEdit3.EditValue = EmbeddedData.ReadDouble(59308)
            Me.SearchLookUpEdit3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(59316), EmbeddedData.ReadInt32(59320))
            Me.SearchLookUpEdit3.Name = StringTable.GetString(321562)
            editorButtons = New DevExpress.XtraEditors.Controls.EditorButton(EmbeddedData.ReadInt32(59324) - 1) {}
            editorButtons(EmbeddedData.ReadInt32(59328)) = New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(59332), DevExpress.XtraEditors.Controls.ButtonPredefines))
            Me.SearchLookUpEdit3.Properties.Buttons.AddRange(editorButtons)
            Me.SearchLookUpEdit3.Properties.DisplayMember = StringTable.GetString(275322)
            Me.SearchLookUpEdit3.Properties.NullText = StringTable.GetString(5437)
            Me.SearchLookUpEdit3.Properties.PopupView = Me.SearchLookUpEdit3View
            Me.SearchLookUpEdit3.Properties.ValueMember = StringTable.GetString(16747)
            Me.SearchLookUpEdit3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(59336), EmbeddedData.ReadInt32(59340))
            Me.SearchLookUpEdit3.TabIndex = EmbeddedData.ReadInt32(59344)
            '
            'SimpleButton3
            '
            Me.SimpleButton3.ImageOptions.Image = AppResources.add_16x16
            Me.SimpleButton3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(59348), EmbeddedData.ReadInt32(59352))
            Me.SimpleButton3.Name = StringTable.GetString(321595)
            Me.SimpleButton3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(59356), EmbeddedData.ReadInt32(59360))
            Me.SimpleButton3.TabIndex = EmbeddedData.ReadInt32(59364)
            '
            'SimpleButton4
            '
            Me.SimpleButton4.ImageOptions.Image = AppResources.add_16x16
            Me.SimpleButton4.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(59368), EmbeddedData.ReadInt32(59372))
            Me.SimpleButton4.Name = StringTable.GetString(321620)
            Me.SimpleButton4.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(59376), EmbeddedData.ReadInt32(59380))
            Me.SimpleButton4.TabIndex = EmbeddedData.ReadInt32(59384)
            '
            'EntryDialog
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(EmbeddedData.ReadSingle(59388), EmbeddedData.ReadSingle(59392))
            Me.AutoScaleMode = CType(EmbeddedData.ReadInt32(59396), System.Windows.Forms.AutoScaleMode)
            Me.ClientSize = New System.Drawing.Size(EmbeddedData.ReadInt32(59400), EmbeddedData.ReadInt32(59404))
            Me.Controls.Add(Me.SimpleButton4)
            Me.Controls.Add(Me.SimpleButton3)
            Me.Controls.Add(Me.SimpleButton2)
            Me.Controls.Add(Me.SimpleButton1)
            Me.Controls.Add(Me.ComboBoxEdit1)
            Me.Controls.Add(Me.TextEdit2)
            Me.Controls.Add(Me.TextEdit3)
            Me.Controls.Add(Me.TextEdit1)
            Me.Controls.Add(Me.DateEdit1)
            Me.Controls.Add(Me.SearchLookUpEdit2)
            Me.Controls.Add(Me.SearchLookUpEdit3)
            Me.Controls.Add(Me.SearchLookUpEdit1)
            Me.Controls.Add(Me.LabelControl5)
            Me.Controls.Add(Me.LabelControl6)
            Me.Controls.Add(Me.LabelControl4)
            Me.Controls.Add(Me.LabelControl3)
            Me.Controls.Add(Me.LabelControl7)
            Me.Controls.Add(Me.LabelControl2)
            Me.Controls.Add(Me.LabelControl8)
            Me.Controls.Add(Me.LabelControl1)
            Me.FormBorderStyle = CType(EmbeddedData.ReadInt32(59408), System.Windows.Forms.FormBorderStyle)
            Me.Name = StringTable.GetString(321657)
            Me.StartPosition = CType(EmbeddedData.ReadInt32(59412), System.Windows.Forms.FormStartPosition)
            Me.Text = StringTable.GetString(321690)
            CType(Me.SearchLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.TextEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.SearchLookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.SearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.SearchLookUpEdit3View, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.SearchLookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(EmbeddedData.ReadInt32(59416) <> 0)
            Me.PerformLayout()
            Me.TxtFirma = Me.SearchLookUpEdit1
            Me.TxtIslemKalem = Me.SearchLookUpEdit2
            Me.SearchLookUpYibf = Me.SearchLookUpEdit3
            Me.lookupCustomer = Me.SearchLookUpEdit1
            Me.lookupItems = Me.SearchLookUpEdit2
            Me.lookupGroup = Me.SearchLookUpEdit3
            Me.radioSource = Me.ComboBoxEdit1
            Me.txtValue = Me.TextEdit2
            Me.txtName = Me.TextEdit3
            Me.spnQuantity = Me.DateEdit1
            AddHandler Me.Load, AddressOf HandleFormLoad
            AddHandler Me.Load, AddressOf LoadOrderDetails
            AddHandler Me.radioSource.SelectedIndexChanged, AddressOf LoadGridData
            AddHandler Me.SimpleButton3.Click, AddressOf ShowNewItemDialog
            AddHandler Me.SimpleButton4.Click, AddressOf ShowItemEditor

        Catch ex As Exception
            ExceptionReporter.HandleErr(ex, Me)
            Throw
        End Try
    End Sub

End Class
