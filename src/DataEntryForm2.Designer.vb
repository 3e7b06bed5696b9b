Partial Public NotInheritable Class DataEntryForm2
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Try
            Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
            Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
            Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
            Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
            Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
            Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
            Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
            Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
            Me.SearchLookUpEdit1 = New DevExpress.XtraEditors.SearchLookUpEdit()
            Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
            Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.SearchLookUpEdit2 = New DevExpress.XtraEditors.SearchLookUpEdit()
            Me.SearchLookUpEdit2View = New DevExpress.XtraGrid.Views.Grid.GridView()
            Me.SearchLookUpEdit3 = New DevExpress.XtraEditors.SearchLookUpEdit()
            Me.SearchLookUpEdit3View = New DevExpress.XtraGrid.Views.Grid.GridView()
            Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
            Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
            Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit()
            Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
            Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
            Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
            Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
            Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
            Me.MemoEdit2 = New DevExpress.XtraEditors.MemoEdit()
            Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
            Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
            Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
            Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.RepositoryItemMemoEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
            Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
            _groupControlAlt = GroupControl1
            _deleteButton = SimpleButton1
            _exitButton = SimpleButton2
            _saveButton = SimpleButton3
            btnExport = SimpleButton1
            btnPrint = SimpleButton4
            _dateEdit = DateEdit1
            dtDocumentDate = DateEdit1
            lkpOption = SearchLookUpEdit3
            OptionsEditor = SearchLookUpEdit3
            slkPrimary = SearchLookUpEdit2
            FirstEditor = SearchLookUpEdit2
            slkSecondary = SearchLookUpEdit1
            SecondEditor = SearchLookUpEdit1
            cmbCode = ComboBoxEdit2
            rgSource = ComboBoxEdit1
            ModeSelector = ComboBoxEdit1
            chkOption = CheckEdit1
            txtDescription = MemoEdit1
            txtReference = SpinEdit1
            SelectedValue = SpinEdit1
            txtOwner = LabelControl5
            txtNote = LabelControl6
            MainView = MemoEdit2
            MainGrid = GridControl1
            AddHandler Load, AddressOf HandleFormLoad
            AddHandler OptionsEditor.EditValueChanged, AddressOf HandleOptionChanged
            AddHandler btnExport.Click, AddressOf HandleExportClick
            AddHandler _exitButton.Click, AddressOf HandleCloseClick
            AddHandler btnPrint.Click, AddressOf HandlePrintClick
            AddHandler ModeSelector.SelectedIndexChanged, AddressOf HandleModeChanged
            CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.GroupControl1.SuspendLayout()
            CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.GroupControl2.SuspendLayout()
            CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.SearchLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.SearchLookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.SearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.SearchLookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.SearchLookUpEdit3View, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.GroupControl3.SuspendLayout()
            CType(Me.MemoEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.SuspendLayout()
            '
            'GroupControl1
            '
            Me.GroupControl1.BorderStyle = CType(EmbeddedData.ReadInt32(73972), DevExpress.XtraEditors.Controls.BorderStyles)
            Me.GroupControl1.Controls.Add(Me.SimpleButton1)
            Me.GroupControl1.Controls.Add(Me.SimpleButton2)
            Me.GroupControl1.Controls.Add(Me.SimpleButton3)
            Me.GroupControl1.Dock = CType(EmbeddedData.ReadInt32(73976), System.Windows.Forms.DockStyle)
            Me.GroupControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(73980), EmbeddedData.ReadInt32(73984))
            Me.GroupControl1.Name = StringTable.GetString(357611)
            Me.GroupControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(73988), EmbeddedData.ReadInt32(73992))
            Me.GroupControl1.TabIndex = EmbeddedData.ReadInt32(73996)
            Me.GroupControl1.Text = StringTable.GetString(28062)
            '
            'SimpleButton1
            '
            Me.SimpleButton1.Anchor = CType(EmbeddedData.ReadInt32(74000), System.Windows.Forms.AnchorStyles)
            Me.SimpleButton1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74004), EmbeddedData.ReadInt32(74008))
            Me.SimpleButton1.Name = StringTable.GetString(59663)
            Me.SimpleButton1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74012), EmbeddedData.ReadInt32(74016))
            Me.SimpleButton1.TabIndex = EmbeddedData.ReadInt32(74020)
            Me.SimpleButton1.Text = StringTable.GetString(202524)
            '
            'SimpleButton2
            '
            Me.SimpleButton2.Anchor = CType(EmbeddedData.ReadInt32(74024), System.Windows.Forms.AnchorStyles)
            Me.SimpleButton2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74028), EmbeddedData.ReadInt32(74032))
            Me.SimpleButton2.Name = StringTable.GetString(357642)
            Me.SimpleButton2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74036), EmbeddedData.ReadInt32(74040))
            Me.SimpleButton2.TabIndex = EmbeddedData.ReadInt32(74044)
            Me.SimpleButton2.Text = StringTable.GetString(126744)
            '
            'SimpleButton3
            '
            Me.SimpleButton3.Anchor = CType(EmbeddedData.ReadInt32(74048), System.Windows.Forms.AnchorStyles)
            Me.SimpleButton3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74052), EmbeddedData.ReadInt32(74056))
            Me.SimpleButton3.Name = StringTable.GetString(23565)
            Me.SimpleButton3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74060), EmbeddedData.ReadInt32(74064))
            Me.SimpleButton3.TabIndex = EmbeddedData.ReadInt32(74068)
            Me.SimpleButton3.Text = StringTable.GetString(23584)
            '
            'GroupControl2
            '
            Me.GroupControl2.BorderStyle = CType(EmbeddedData.ReadInt32(74072), DevExpress.XtraEditors.Controls.BorderStyles)
            Me.GroupControl2.Controls.Add(Me.CheckEdit1)
            Me.GroupControl2.Controls.Add(Me.ComboBoxEdit1)
            Me.GroupControl2.Controls.Add(Me.LabelControl1)
            Me.GroupControl2.Controls.Add(Me.LabelControl2)
            Me.GroupControl2.Controls.Add(Me.LabelControl3)
            Me.GroupControl2.Controls.Add(Me.SearchLookUpEdit1)
            Me.GroupControl2.Controls.Add(Me.SearchLookUpEdit2)
            Me.GroupControl2.Controls.Add(Me.SearchLookUpEdit3)
            Me.GroupControl2.Controls.Add(Me.MemoEdit1)
            Me.GroupControl2.Controls.Add(Me.DateEdit1)
            Me.GroupControl2.Controls.Add(Me.ComboBoxEdit2)
            Me.GroupControl2.Controls.Add(Me.LabelControl4)
            Me.GroupControl2.Controls.Add(Me.LabelControl5)
            Me.GroupControl2.Controls.Add(Me.LabelControl6)
            Me.GroupControl2.Controls.Add(Me.LabelControl7)
            Me.GroupControl2.Controls.Add(Me.LabelControl8)
            Me.GroupControl2.Controls.Add(Me.LabelControl9)
            Me.GroupControl2.Controls.Add(Me.LabelControl10)
            Me.GroupControl2.Controls.Add(Me.LabelControl11)
            Me.GroupControl2.Controls.Add(Me.SpinEdit1)
            Me.GroupControl2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74076), EmbeddedData.ReadInt32(74080))
            Me.GroupControl2.Name = StringTable.GetString(28062)
            Me.GroupControl2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74084), EmbeddedData.ReadInt32(74088))
            Me.GroupControl2.TabIndex = EmbeddedData.ReadInt32(74092)
            Me.GroupControl2.Text = StringTable.GetString(357659)
            '
            'CheckEdit1
            '
            Me.CheckEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74096), EmbeddedData.ReadInt32(74100))
            Me.CheckEdit1.Name = StringTable.GetString(357690)
            Me.CheckEdit1.Properties.Caption = StringTable.GetString(357731)
            Me.CheckEdit1.Properties.GlyphAlignment = CType(EmbeddedData.ReadInt32(74104), DevExpress.Utils.HorzAlignment)
            Me.CheckEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74108), EmbeddedData.ReadInt32(74112))
            Me.CheckEdit1.TabIndex = EmbeddedData.ReadInt32(74116)
            '
            'ComboBoxEdit1
            '
            Me.ComboBoxEdit1.EditValue = StringTable.GetString(357764)
            Me.ComboBoxEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74120), EmbeddedData.ReadInt32(74124))
            Me.ComboBoxEdit1.Name = StringTable.GetString(357837)
            Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(74136), DevExpress.XtraEditors.Controls.ButtonPredefines))})
            Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {StringTable.GetString(357764), StringTable.GetString(357870)})
            Me.ComboBoxEdit1.Properties.TextEditStyle = CType(EmbeddedData.ReadInt32(74152), DevExpress.XtraEditors.Controls.TextEditStyles)
            Me.ComboBoxEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74156), EmbeddedData.ReadInt32(74160))
            Me.ComboBoxEdit1.TabIndex = EmbeddedData.ReadInt32(74164)
            '
            'LabelControl1
            '
            Me.LabelControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74168), EmbeddedData.ReadInt32(74172))
            Me.LabelControl1.Name = StringTable.GetString(29246)
            Me.LabelControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74176), EmbeddedData.ReadInt32(74180))
            Me.LabelControl1.TabIndex = EmbeddedData.ReadInt32(74184)
            Me.LabelControl1.Text = StringTable.GetString(357981)
            '
            'LabelControl2
            '
            Me.LabelControl2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74188), EmbeddedData.ReadInt32(74192))
            Me.LabelControl2.Name = StringTable.GetString(358016)
            Me.LabelControl2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74196), EmbeddedData.ReadInt32(74200))
            Me.LabelControl2.TabIndex = EmbeddedData.ReadInt32(74204)
            Me.LabelControl2.Visible = EmbeddedData.ReadInt32(74208) <> 0
            '
            'LabelControl3
            '
            Me.LabelControl3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74212), EmbeddedData.ReadInt32(74216))
            Me.LabelControl3.Name = StringTable.GetString(26037)
            Me.LabelControl3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74220), EmbeddedData.ReadInt32(74224))
            Me.LabelControl3.TabIndex = EmbeddedData.ReadInt32(74228)
            Me.LabelControl3.Text = StringTable.GetString(358027)
            '
            'SearchLookUpEdit1
            '
            Me.SearchLookUpEdit1.EditValue = ""
            Me.SearchLookUpEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74232), EmbeddedData.ReadInt32(74236))
            Me.SearchLookUpEdit1.Name = StringTable.GetString(358072)
            Me.SearchLookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(74248), DevExpress.XtraEditors.Controls.ButtonPredefines))})
            Me.SearchLookUpEdit1.Properties.NullText = StringTable.GetString(358099)
            Me.SearchLookUpEdit1.Properties.PopupView = Me.SearchLookUpEdit1View
            Me.SearchLookUpEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74252), EmbeddedData.ReadInt32(74256))
            Me.SearchLookUpEdit1.TabIndex = EmbeddedData.ReadInt32(74260)
            Me.SearchLookUpEdit1.Visible = EmbeddedData.ReadInt32(74264) <> 0
            '
            'SearchLookUpEdit1View
            '
            Me.SearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2})
            Me.SearchLookUpEdit1View.FocusRectStyle = CType(EmbeddedData.ReadInt32(74280), DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle)
            Me.SearchLookUpEdit1View.Name = StringTable.GetString(358146)
            Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = EmbeddedData.ReadInt32(74284) <> 0
            Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = EmbeddedData.ReadInt32(74288) <> 0
            '
            'GridColumn1
            '
            Me.GridColumn1.Caption = StringTable.GetString(20649)
            Me.GridColumn1.FieldName = StringTable.GetString(20649)
            Me.GridColumn1.Name = StringTable.GetString(26014)
            '
            'GridColumn2
            '
            Me.GridColumn2.Caption = StringTable.GetString(358165)
            Me.GridColumn2.FieldName = StringTable.GetString(27514)
            Me.GridColumn2.Name = StringTable.GetString(28202)
            Me.GridColumn2.Visible = EmbeddedData.ReadInt32(74292) <> 0
            Me.GridColumn2.VisibleIndex = EmbeddedData.ReadInt32(74296)
            '
            'SearchLookUpEdit2
            '
            Me.SearchLookUpEdit2.EditValue = ""
            Me.SearchLookUpEdit2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74300), EmbeddedData.ReadInt32(74304))
            Me.SearchLookUpEdit2.Name = StringTable.GetString(358180)
            Me.SearchLookUpEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(74316), DevExpress.XtraEditors.Controls.ButtonPredefines))})
            Me.SearchLookUpEdit2.Properties.NullText = StringTable.GetString(358217)
            Me.SearchLookUpEdit2.Properties.PopupView = Me.SearchLookUpEdit2View
            Me.SearchLookUpEdit2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74320), EmbeddedData.ReadInt32(74324))
            Me.SearchLookUpEdit2.TabIndex = EmbeddedData.ReadInt32(74328)
            '
            'SearchLookUpEdit2View
            '
            Me.SearchLookUpEdit2View.FocusRectStyle = CType(EmbeddedData.ReadInt32(74332), DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle)
            Me.SearchLookUpEdit2View.Name = StringTable.GetString(13958)
            Me.SearchLookUpEdit2View.OptionsSelection.EnableAppearanceFocusedCell = EmbeddedData.ReadInt32(74336) <> 0
            Me.SearchLookUpEdit2View.OptionsView.ShowGroupPanel = EmbeddedData.ReadInt32(74340) <> 0
            '
            'SearchLookUpEdit3
            '
            Me.SearchLookUpEdit3.EditValue = EmbeddedData.ReadDouble(74344)
            Me.SearchLookUpEdit3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74352), EmbeddedData.ReadInt32(74356))
            Me.SearchLookUpEdit3.Name = StringTable.GetString(5474)
            Me.SearchLookUpEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(74368), DevExpress.XtraEditors.Controls.ButtonPredefines))})
            Me.SearchLookUpEdit3.Properties.DisplayMember = StringTable.GetString(275322)
            Me.SearchLookUpEdit3.Properties.NullText = StringTable.GetString(5437)
            Me.SearchLookUpEdit3.Properties.PopupView = Me.SearchLookUpEdit3View
            Me.SearchLookUpEdit3.Properties.ValueMember = StringTable.GetString(16747)
            Me.SearchLookUpEdit3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74372), EmbeddedData.ReadInt32(74376))
            Me.SearchLookUpEdit3.TabIndex = EmbeddedData.ReadInt32(74380)
            '
            'SearchLookUpEdit3View
            '
            Me.SearchLookUpEdit3View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7})
            Me.SearchLookUpEdit3View.FocusRectStyle = CType(EmbeddedData.ReadInt32(74408), DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle)
            Me.SearchLookUpEdit3View.Name = StringTable.GetString(27249)
            Me.SearchLookUpEdit3View.OptionsBehavior.Editable = EmbeddedData.ReadInt32(74412) <> 0
            Me.SearchLookUpEdit3View.OptionsSelection.EnableAppearanceFocusedCell = EmbeddedData.ReadInt32(74416) <> 0
            Me.SearchLookUpEdit3View.OptionsView.ShowGroupPanel = EmbeddedData.ReadInt32(74420) <> 0
            '
            'GridColumn3
            '
            Me.GridColumn3.Caption = StringTable.GetString(16732)
            Me.GridColumn3.FieldName = StringTable.GetString(16747)
            Me.GridColumn3.Name = StringTable.GetString(16955)
            Me.GridColumn3.Visible = EmbeddedData.ReadInt32(74424) <> 0
            Me.GridColumn3.VisibleIndex = EmbeddedData.ReadInt32(74428)
            '
            'GridColumn4
            '
            Me.GridColumn4.Caption = StringTable.GetString(16783)
            Me.GridColumn4.FieldName = StringTable.GetString(16806)
            Me.GridColumn4.Name = StringTable.GetString(26622)
            Me.GridColumn4.Visible = EmbeddedData.ReadInt32(74432) <> 0
            Me.GridColumn4.VisibleIndex = EmbeddedData.ReadInt32(74436)
            '
            'GridColumn5
            '
            Me.GridColumn5.Caption = StringTable.GetString(16850)
            Me.GridColumn5.FieldName = StringTable.GetString(16869)
            Me.GridColumn5.Name = StringTable.GetString(26706)
            Me.GridColumn5.Visible = EmbeddedData.ReadInt32(74440) <> 0
            Me.GridColumn5.VisibleIndex = EmbeddedData.ReadInt32(74444)
            '
            'GridColumn6
            '
            Me.GridColumn6.Caption = StringTable.GetString(16911)
            Me.GridColumn6.FieldName = StringTable.GetString(16934)
            Me.GridColumn6.Name = StringTable.GetString(26776)
            Me.GridColumn6.Visible = EmbeddedData.ReadInt32(74448) <> 0
            Me.GridColumn6.VisibleIndex = EmbeddedData.ReadInt32(74452)
            '
            'GridColumn7
            '
            Me.GridColumn7.Caption = StringTable.GetString(31292)
            Me.GridColumn7.FieldName = StringTable.GetString(35411)
            Me.GridColumn7.Name = StringTable.GetString(26645)
            Me.GridColumn7.Visible = EmbeddedData.ReadInt32(74456) <> 0
            Me.GridColumn7.VisibleIndex = EmbeddedData.ReadInt32(74460)
            '
            'MemoEdit1
            '
            Me.MemoEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74464), EmbeddedData.ReadInt32(74468))
            Me.MemoEdit1.Name = StringTable.GetString(59697)
            Me.MemoEdit1.Properties.MaxLength = EmbeddedData.ReadInt32(74472)
            Me.MemoEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74476), EmbeddedData.ReadInt32(74480))
            Me.MemoEdit1.TabIndex = EmbeddedData.ReadInt32(74484)
            '
            'DateEdit1
            '
            Me.DateEdit1.EditValue = SessionSettings.Value
            Me.DateEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74488), EmbeddedData.ReadInt32(74492))
            Me.DateEdit1.Name = StringTable.GetString(321348)
            Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(74504), DevExpress.XtraEditors.Controls.ButtonPredefines))})
            Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(74516), DevExpress.XtraEditors.Controls.ButtonPredefines))})
            Me.DateEdit1.Properties.DisplayFormat.FormatString = StringTable.GetString(358272)
            Me.DateEdit1.Properties.DisplayFormat.FormatType = CType(EmbeddedData.ReadInt32(74520), DevExpress.Utils.FormatType)
            Me.DateEdit1.Properties.EditFormat.FormatString = StringTable.GetString(358272)
            Me.DateEdit1.Properties.EditFormat.FormatType = CType(EmbeddedData.ReadInt32(74524), DevExpress.Utils.FormatType)
            Me.DateEdit1.Properties.Mask.EditMask = StringTable.GetString(32338)
            Me.DateEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74528), EmbeddedData.ReadInt32(74532))
            Me.DateEdit1.TabIndex = EmbeddedData.ReadInt32(74536)
            '
            'ComboBoxEdit2
            '
            Me.ComboBoxEdit2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74540), EmbeddedData.ReadInt32(74544))
            Me.ComboBoxEdit2.Name = StringTable.GetString(358305)
            Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(74556), DevExpress.XtraEditors.Controls.ButtonPredefines))})
            Me.ComboBoxEdit2.Properties.DropDownRows = EmbeddedData.ReadInt32(74560)
            Me.ComboBoxEdit2.Properties.MaxLength = EmbeddedData.ReadInt32(74564)
            Me.ComboBoxEdit2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74568), EmbeddedData.ReadInt32(74572))
            Me.ComboBoxEdit2.TabIndex = EmbeddedData.ReadInt32(74576)
            '
            'LabelControl4
            '
            Me.LabelControl4.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74580), EmbeddedData.ReadInt32(74584))
            Me.LabelControl4.Name = StringTable.GetString(29100)
            Me.LabelControl4.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74588), EmbeddedData.ReadInt32(74592))
            Me.LabelControl4.TabIndex = EmbeddedData.ReadInt32(74596)
            Me.LabelControl4.Text = StringTable.GetString(25916)
            '
            'LabelControl5
            '
            Me.LabelControl5.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74600), EmbeddedData.ReadInt32(74604))
            Me.LabelControl5.Name = StringTable.GetString(358328)
            Me.LabelControl5.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74608), EmbeddedData.ReadInt32(74612))
            Me.LabelControl5.TabIndex = EmbeddedData.ReadInt32(74616)
            '
            'LabelControl6
            '
            Me.LabelControl6.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74620), EmbeddedData.ReadInt32(74624))
            Me.LabelControl6.Name = StringTable.GetString(358365)
            Me.LabelControl6.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74628), EmbeddedData.ReadInt32(74632))
            Me.LabelControl6.TabIndex = EmbeddedData.ReadInt32(74636)
            '
            'LabelControl7
            '
            Me.LabelControl7.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74640), EmbeddedData.ReadInt32(74644))
            Me.LabelControl7.Name = StringTable.GetString(26085)
            Me.LabelControl7.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74648), EmbeddedData.ReadInt32(74652))
            Me.LabelControl7.TabIndex = EmbeddedData.ReadInt32(74656)
            Me.LabelControl7.Text = StringTable.GetString(358408)
            '
            'LabelControl8
            '
            Me.LabelControl8.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74660), EmbeddedData.ReadInt32(74664))
            Me.LabelControl8.Name = StringTable.GetString(33267)
            Me.LabelControl8.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74668), EmbeddedData.ReadInt32(74672))
            Me.LabelControl8.TabIndex = EmbeddedData.ReadInt32(74676)
            Me.LabelControl8.Text = StringTable.GetString(358441)
            '
            'LabelControl9
            '
            Me.LabelControl9.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74680), EmbeddedData.ReadInt32(74684))
            Me.LabelControl9.Name = StringTable.GetString(29182)
            Me.LabelControl9.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74688), EmbeddedData.ReadInt32(74692))
            Me.LabelControl9.TabIndex = EmbeddedData.ReadInt32(74696)
            Me.LabelControl9.Text = StringTable.GetString(358482)
            '
            'LabelControl10
            '
            Me.LabelControl10.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74700), EmbeddedData.ReadInt32(74704))
            Me.LabelControl10.Name = StringTable.GetString(28854)
            Me.LabelControl10.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74708), EmbeddedData.ReadInt32(74712))
            Me.LabelControl10.TabIndex = EmbeddedData.ReadInt32(74716)
            Me.LabelControl10.Text = StringTable.GetString(333961)
            '
            'LabelControl11
            '
            Me.LabelControl11.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74720), EmbeddedData.ReadInt32(74724))
            Me.LabelControl11.Name = StringTable.GetString(31789)
            Me.LabelControl11.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74728), EmbeddedData.ReadInt32(74732))
            Me.LabelControl11.TabIndex = EmbeddedData.ReadInt32(74736)
            Me.LabelControl11.Text = StringTable.GetString(16732)
            '
            'SpinEdit1
            '
            Me.SpinEdit1.EditValue = New Decimal(New Integer() {EmbeddedData.ReadInt32(74748), EmbeddedData.ReadInt32(74756), EmbeddedData.ReadInt32(74764), EmbeddedData.ReadInt32(74772)})
            Me.SpinEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74776), EmbeddedData.ReadInt32(74780))
            Me.SpinEdit1.Name = StringTable.GetString(358519)
            Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(74792), DevExpress.XtraEditors.Controls.ButtonPredefines))})
            Me.SpinEdit1.Properties.EditValueChangedFiringMode = CType(EmbeddedData.ReadInt32(74796), DevExpress.XtraEditors.Controls.EditValueChangedFiringMode)
            Me.SpinEdit1.Properties.Mask.MaskType = CType(EmbeddedData.ReadInt32(74800), DevExpress.XtraEditors.Mask.MaskType)
            Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {EmbeddedData.ReadInt32(74812), EmbeddedData.ReadInt32(74820), EmbeddedData.ReadInt32(74828), EmbeddedData.ReadInt32(74836)})
            Me.SpinEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74840), EmbeddedData.ReadInt32(74844))
            Me.SpinEdit1.TabIndex = EmbeddedData.ReadInt32(74848)
            '
            'GroupControl3
            '
            Me.GroupControl3.Controls.Add(Me.SimpleButton4)
            Me.GroupControl3.Controls.Add(Me.MemoEdit2)
            Me.GroupControl3.Controls.Add(Me.LabelControl12)
            Me.GroupControl3.Controls.Add(Me.GridControl1)
            Me.GroupControl3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74852), EmbeddedData.ReadInt32(74856))
            Me.GroupControl3.Name = StringTable.GetString(31552)
            Me.GroupControl3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74860), EmbeddedData.ReadInt32(74864))
            Me.GroupControl3.TabIndex = EmbeddedData.ReadInt32(74868)
            Me.GroupControl3.Text = StringTable.GetString(358532)
            '
            'SimpleButton4
            '
            Me.SimpleButton4.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74872), EmbeddedData.ReadInt32(74876))
            Me.SimpleButton4.Name = StringTable.GetString(358571)
            Me.SimpleButton4.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74880), EmbeddedData.ReadInt32(74884))
            Me.SimpleButton4.TabIndex = EmbeddedData.ReadInt32(74888)
            Me.SimpleButton4.Text = StringTable.GetString(358596)
            '
            'MemoEdit2
            '
            Me.MemoEdit2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74892), EmbeddedData.ReadInt32(74896))
            Me.MemoEdit2.Name = StringTable.GetString(358605)
            Me.MemoEdit2.Properties.Appearance.BackColor = System.Drawing.Color.FromArgb(EmbeddedData.ReadInt32(74900), EmbeddedData.ReadInt32(74904), EmbeddedData.ReadInt32(74908))
            Me.MemoEdit2.Properties.Appearance.Options.UseBackColor = EmbeddedData.ReadInt32(74912) <> 0
            Me.MemoEdit2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74916), EmbeddedData.ReadInt32(74920))
            Me.MemoEdit2.TabIndex = EmbeddedData.ReadInt32(74924)
            '
            'LabelControl12
            '
            Me.LabelControl12.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74928), EmbeddedData.ReadInt32(74932))
            Me.LabelControl12.Name = StringTable.GetString(33360)
            Me.LabelControl12.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74936), EmbeddedData.ReadInt32(74940))
            Me.LabelControl12.TabIndex = EmbeddedData.ReadInt32(74944)
            Me.LabelControl12.Text = StringTable.GetString(358622)
            '
            'GridControl1
            '
            Me.GridControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(74948), EmbeddedData.ReadInt32(74952))
            Me.GridControl1.MainView = Me.GridView1
            Me.GridControl1.Name = StringTable.GetString(358637)
            Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemMemoEdit1})
            Me.GridControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(74964), EmbeddedData.ReadInt32(74968))
            Me.GridControl1.TabIndex = EmbeddedData.ReadInt32(74972)
            Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
            '
            'GridView1
            '
            Me.GridView1.Appearance.FooterPanel.Options.UseTextOptions = EmbeddedData.ReadInt32(74984) <> 0
            Me.GridView1.Appearance.FooterPanel.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(74988), DevExpress.Utils.WordWrap)
            Me.GridView1.Appearance.HeaderPanel.Options.UseTextOptions = EmbeddedData.ReadInt32(74992) <> 0
            Me.GridView1.Appearance.HeaderPanel.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(74996), DevExpress.Utils.WordWrap)
            Me.GridView1.Appearance.Row.Options.UseTextOptions = EmbeddedData.ReadInt32(75000) <> 0
            Me.GridView1.Appearance.Row.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(75004), DevExpress.Utils.WordWrap)
            Me.GridView1.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(EmbeddedData.ReadInt32(75008), EmbeddedData.ReadInt32(75012), EmbeddedData.ReadInt32(75016))
            Me.GridView1.Appearance.SelectedRow.Options.UseBackColor = EmbeddedData.ReadInt32(75020) <> 0
            Me.GridView1.ColumnPanelRowHeight = EmbeddedData.ReadInt32(75024)
            Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11})
            Me.GridView1.GridControl = Me.GridControl1
            Me.GridView1.Name = StringTable.GetString(358670)
            Me.GridView1.NewItemRowText = StringTable.GetString(358697)
            Me.GridView1.OptionsBehavior.Editable = EmbeddedData.ReadInt32(75048) <> 0
            Me.GridView1.OptionsBehavior.ReadOnly = EmbeddedData.ReadInt32(75052) <> 0
            Me.GridView1.OptionsView.RowAutoHeight = EmbeddedData.ReadInt32(75056) <> 0
            Me.GridView1.OptionsView.ShowGroupPanel = EmbeddedData.ReadInt32(75060) <> 0
            Me.GridView1.RowHeight = EmbeddedData.ReadInt32(75064)
            Me.GridView1.RowSeparatorHeight = EmbeddedData.ReadInt32(75068)
            '
            'GridColumn8
            '
            Me.GridColumn8.Caption = StringTable.GetString(20593)
            Me.GridColumn8.DisplayFormat.FormatString = StringTable.GetString(272943)
            Me.GridColumn8.DisplayFormat.FormatType = CType(EmbeddedData.ReadInt32(75072), DevExpress.Utils.FormatType)
            Me.GridColumn8.FieldName = StringTable.GetString(20593)
            Me.GridColumn8.Name = StringTable.GetString(16760)
            Me.GridColumn8.OptionsColumn.AllowEdit = EmbeddedData.ReadInt32(75076) <> 0
            Me.GridColumn8.Visible = EmbeddedData.ReadInt32(75080) <> 0
            Me.GridColumn8.VisibleIndex = EmbeddedData.ReadInt32(75084)
            Me.GridColumn8.Width = EmbeddedData.ReadInt32(75088)
            '
            'GridColumn9
            '
            Me.GridColumn9.Caption = StringTable.GetString(358764)
            Me.GridColumn9.FieldName = StringTable.GetString(358787)
            Me.GridColumn9.Name = StringTable.GetString(16827)
            Me.GridColumn9.OptionsColumn.AllowEdit = EmbeddedData.ReadInt32(75092) <> 0
            Me.GridColumn9.Visible = EmbeddedData.ReadInt32(75096) <> 0
            Me.GridColumn9.VisibleIndex = EmbeddedData.ReadInt32(75100)
            Me.GridColumn9.Width = EmbeddedData.ReadInt32(75104)
            '
            'GridColumn10
            '
            Me.GridColumn10.Caption = StringTable.GetString(25916)
            Me.GridColumn10.ColumnEdit = Me.RepositoryItemMemoEdit1
            Me.GridColumn10.FieldName = StringTable.GetString(20632)
            Me.GridColumn10.Name = StringTable.GetString(16888)
            Me.GridColumn10.OptionsColumn.AllowEdit = EmbeddedData.ReadInt32(75108) <> 0
            Me.GridColumn10.Visible = EmbeddedData.ReadInt32(75112) <> 0
            Me.GridColumn10.VisibleIndex = EmbeddedData.ReadInt32(75116)
            Me.GridColumn10.Width = EmbeddedData.ReadInt32(75120)
            '
            'RepositoryItemMemoEdit1
            '
            Me.RepositoryItemMemoEdit1.Appearance.Options.UseTextOptions = EmbeddedData.ReadInt32(75124) <> 0
            Me.RepositoryItemMemoEdit1.Appearance.TextOptions.WordWrap = CType(EmbeddedData.ReadInt32(75128), DevExpress.Utils.WordWrap)
            Me.RepositoryItemMemoEdit1.Name = StringTable.GetString(345799)
            '
            'GridColumn11
            '
            Me.GridColumn11.Caption = StringTable.GetString(20649)
            Me.GridColumn11.FieldName = StringTable.GetString(20649)
            Me.GridColumn11.Name = StringTable.GetString(25933)
            Me.GridColumn11.OptionsColumn.ShowInCustomizationForm = EmbeddedData.ReadInt32(75132) <> 0
            '
            'DataEntryForm2
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(EmbeddedData.ReadSingle(75136), EmbeddedData.ReadSingle(75140))
            Me.AutoScaleMode = CType(EmbeddedData.ReadInt32(75144), System.Windows.Forms.AutoScaleMode)
            Me.ClientSize = New System.Drawing.Size(EmbeddedData.ReadInt32(75148), EmbeddedData.ReadInt32(75152))
            Me.Controls.Add(Me.GroupControl3)
            Me.Controls.Add(Me.GroupControl2)
            Me.Controls.Add(Me.GroupControl1)
            Me.FormBorderStyle = CType(EmbeddedData.ReadInt32(75156), System.Windows.Forms.FormBorderStyle)
            Me.Name = StringTable.GetString(358820)
            Me.StartPosition = CType(EmbeddedData.ReadInt32(75160), System.Windows.Forms.FormStartPosition)
            Me.Text = StringTable.GetString(358837)
            CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupControl1.ResumeLayout(EmbeddedData.ReadInt32(75164) <> 0)
            CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupControl2.ResumeLayout(EmbeddedData.ReadInt32(75168) <> 0)
            Me.GroupControl2.PerformLayout()
            CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.SearchLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.SearchLookUpEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.SearchLookUpEdit2View, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.SearchLookUpEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.SearchLookUpEdit3View, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
            Me.GroupControl3.ResumeLayout(EmbeddedData.ReadInt32(75172) <> 0)
            Me.GroupControl3.PerformLayout()
            CType(Me.MemoEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.RepositoryItemMemoEdit1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ResumeLayout(EmbeddedData.ReadInt32(75176) <> 0)
        Catch ex As Exception
            ExceptionReporter.Report(ex, Me)
            Throw
        End Try
    End Sub

    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CheckEdit1 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1, LabelControl2, LabelControl3, LabelControl4, LabelControl5, LabelControl6, LabelControl7, LabelControl8, LabelControl9, LabelControl10, LabelControl11, LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SearchLookUpEdit1, SearchLookUpEdit2, SearchLookUpEdit3 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View, SearchLookUpEdit2View, SearchLookUpEdit3View, GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1, GridColumn2, GridColumn3, GridColumn4, GridColumn5, GridColumn6, GridColumn7, GridColumn8, GridColumn9, GridColumn10, GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents MemoEdit2 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents btnExport, btnPrint As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dtDocumentDate As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lkpOption, OptionsEditor, slkPrimary, FirstEditor, slkSecondary, SecondEditor As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents cmbCode, rgSource, ModeSelector As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents chkOption As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents txtDescription, MainView As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtReference, SelectedValue As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents txtOwner, txtNote As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MainGrid As DevExpress.XtraGrid.GridControl
End Class
