' Builds a form in code that holds a lookup editor, a combo box, a memo, a numeric spin editor, a
' date editor and two check boxes, plus a picture group with an image slider, a picture editor and
' a file-open dialog. InitializeControls creates each editor, points extra WithEvents fields at
' those same instances, attaches load, click and value-change handlers, and then sets layout, text
' and behaviour values read from StringTable and EmbeddedData. The settings are applied between
' BeginInit/SuspendLayout and the matching EndInit/ResumeLayout calls. The control fields stay
' Nothing until this method runs. KUL_ADI exposes the current user name from ExportContext.
Partial Class ImageImportForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Creates and configures every control on the form. Values are read from fixed offsets and
    ''' indexes, so reordering the assignment statements does not change which value a property
    ''' receives. The BeginInit/EndInit and SuspendLayout/ResumeLayout pairs must stay balanced and
    ''' in the same order.
    ''' </summary>
    <DebuggerStepThrough()>
    Private Sub InitializeControls()
        ' This container is passed to XtraOpenFileDialog1 further down, so it must exist before
        ' the dialog is constructed. Disposing it disposes that dialog too.
        Me._components = New System.ComponentModel.Container()
        ' The tooltip parts are locals. Each of the four SuperToolTip sets gets a title item and a
        ' body item further down and is given to exactly one label: SuperToolTip1 to LabelControl2
        ' through SuperToolTip4 to LabelControl5.
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        ' Reads the form's own resources. In this method it is used only to fetch the four tooltip
        ' title images by key.
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ImageImportForm))
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        ' The image options and the four appearance objects are created empty. They go straight
        ' into the constructor of ComboBoxEdit1's second button as its image and appearance
        ' settings, left at their defaults.
        Dim EditorButtonImageOptions1 As DevExpress.XtraEditors.Controls.EditorButtonImageOptions = New DevExpress.XtraEditors.Controls.EditorButtonImageOptions()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject4 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        ' The controls are constructed before any alias or handler below refers to them. An alias
        ' assigned before its control exists would copy Nothing.
        Me.SearchLookUpEdit1 = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SearchLookUpEdit1View = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBoxEdit1 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.MemoEdit1 = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.ImageSlider1 = New DevExpress.XtraEditors.Controls.ImageSlider()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton5 = New DevExpress.XtraEditors.SimpleButton()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        ' Passing _components registers the dialog with that container, which ties the dialog's
        ' disposal to it.
        Me.XtraOpenFileDialog1 = New DevExpress.XtraEditors.XtraOpenFileDialog(Me._components)
        Me.CheckEdit1 = New DevExpress.XtraEditors.CheckEdit()
        Me.SimpleButton6 = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckEdit2 = New DevExpress.XtraEditors.CheckEdit()
        ' These five columns become the popup grid columns for SearchLookUpEdit1 once AddRange
        ' puts them into SearchLookUpEdit1View below.
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        ' From here, each assignment points another field at a control that already exists instead
        ' of creating a new one. For example, NameEdit, H02dLngCariKodu and ctrlridNhomKho all
        ' reach SearchLookUpEdit1 and share its value, settings and events. Where an alias is
        ' declared WithEvents, as those listed at the end of this class are, assigning it also
        ' attaches any Handles-clause handlers declared for that field name.
        _projectLookUp = SearchLookUpEdit1
        NameEdit = SearchLookUpEdit1
        H02dLngCariKodu = SearchLookUpEdit1
        ctrlridNhomKho = SearchLookUpEdit1
        ' TaskListEdit, DetailEdit1 and ctrlPhieuChuyenKho all name ComboBoxEdit1. The
        ' ButtonPressed handler attached through TaskListEdit therefore fires for both of that
        ' editor's buttons.
        TaskListEdit = ComboBoxEdit1
        DetailEdit1 = ComboBoxEdit1
        ctrlPhieuChuyenKho = ComboBoxEdit1
        DetailEdit2 = MemoEdit1
        referenceEdit = MemoEdit1
        AmountEdit = SpinEdit1
        ' CodeEdit, DateTarih and ctrlrdogridKho all name DateEdit1. The EditValueChanged handler
        ' attached through DateTarih runs no matter which alias code uses to set the date.
        CodeEdit = DateEdit1
        DateTarih = DateEdit1
        ctrlrdogridKho = DateEdit1
        ActiveCheck = CheckEdit1
        costGroupEdit = CheckEdit1
        dtKiemSoChungTu = CheckEdit2
        _createTaskCheck = CheckEdit2
        ' Four names point at ImageSlider1. The Click handler added through Kapsayici is the only
        ' handler this method attaches to the slider.
        Kapsayici = ImageSlider1
        PhotoList = ImageSlider1
        PreviewEdit = ImageSlider1
        detailView = ImageSlider1
        ' PictureEdit1 is reached as DefaultPhotoEdit, PictureEditor and PicResim. This method
        ' attaches no handler to it, and its Visible flag is read from EmbeddedData further down.
        DefaultPhotoEdit = PictureEdit1
        PictureEditor = PictureEdit1
        PicResim = PictureEdit1
        ' SimpleButton1 has three names but gets no Click handler in this method. SimpleButton2
        ' gets OnChooseFileClick through PhotoAddButton.
        _deletePhotoButton = SimpleButton1
        PhotoDeleteButton = SimpleButton1
        ImageActionButton = SimpleButton1
        _addPhotoButton = SimpleButton2
        PhotoAddButton = SimpleButton2
        ' Of the three buttons in GroupControl2, only SimpleButton3 has a field alias.
        ' SimpleButton4 and SimpleButton5 are wired by their designer names below.
        _deleteButton = SimpleButton3
        _showTaskButton = SimpleButton6
        ' Gb_Senetli and Gb_Nakit name the two group panels. GroupControl1 holds the picture
        ' controls and GroupControl2 holds the three action buttons.
        Gb_Senetli = GroupControl1
        Gb_Nakit = GroupControl2
        ' TxtKullanici is the only control here created apart from the numbered controls above. It
        ' is docked to the bottom and added before the form's layout is suspended, so its
        ' Controls.Add is not batched with the others. Its text is not set in this method.
        TxtKullanici = New DevExpress.XtraEditors.LabelControl()
        TxtKullanici.Dock = DockStyle.Bottom
        Controls.Add(TxtKullanici)
        ' OpenFileDialog is another name for XtraOpenFileDialog1, so code that uses it gets the
        ' FileName preset assigned further down.
        OpenFileDialog = XtraOpenFileDialog1
        ' The two Load handlers are attached in this order, and .NET calls event subscribers in
        ' subscription order. OnFormLoad therefore runs before LoadRecordData. If OnFormLoad
        ' throws, LoadRecordData does not run for that load.
        AddHandler Load, AddressOf OnFormLoad
        AddHandler Load, AddressOf LoadRecordData
        ' OnTaskListButtonPressed receives presses of both ComboBoxEdit1 buttons. The second
        ' button is built with no Tag, so a handler can tell the two apart only by Kind, index or
        ' caption.
        AddHandler TaskListEdit.ButtonPressed, AddressOf OnTaskListButtonPressed
        AddHandler PhotoAddButton.Click, AddressOf OnChooseFileClick
        AddHandler SimpleButton4.Click, AddressOf OnCancelClick
        AddHandler _deleteButton.Click, AddressOf OnDeleteClick
        AddHandler SimpleButton5.Click, AddressOf HandleOkClick
        AddHandler _showTaskButton.Click, AddressOf ShowTaskDialog
        ' ImportImage runs when the image slider itself is clicked, not a button.
        AddHandler Kapsayici.Click, AddressOf ImportImage
        ' This handler is attached before DateEdit1.EditValue is set from SessionSettings.Value
        ' further down. Any change notification raised by that assignment already reaches
        ' UpdateBalance.
        AddHandler DateTarih.EditValueChanged, AddressOf UpdateBalance
        ' Each of the thirteen BeginInit calls here has one EndInit at the end of the method, in
        ' the same order. Between them the editors, the view, the groups and the slider defer
        ' their internal updates. Leaving out an EndInit would keep that object in its
        ' initializing state.
        CType(Me.SearchLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        ' GroupControl1's layout is suspended because four child controls are added to it below.
        ' It resumes right after its EndInit.
        Me.GroupControl1.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageSlider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        ' The calendar-time properties nested inside DateEdit1.Properties begin initialization
        ' before their parent properties, and their EndInit also comes before the parent's.
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        ' The form's own layout stays suspended until ResumeLayout and PerformLayout at the end.
        ' This keeps the Size, Location and Controls.Add calls in between from each triggering a
        ' layout pass.
        Me.SuspendLayout()
        '
        'SearchLookUpEdit1
        '
        Me.SearchLookUpEdit1.EditValue = EmbeddedData.ReadDouble(87436)
        ' Every Location, Size and TabIndex in this method comes from EmbeddedData at a fixed
        ' offset, and every Name comes from StringTable by index. The initial EditValue just above
        ' is read as a Double, and the editor compares it with values in the ValueMember field.
        Me.SearchLookUpEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(87444), EmbeddedData.ReadInt32(87448))
        Me.SearchLookUpEdit1.Name = StringTable.GetString(5474)
        ' The button kind is an integer from EmbeddedData cast to ButtonPredefines. CType does not
        ' check the range, so an integer that matches no enum member still casts without error.
        Me.SearchLookUpEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(87460), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        ' DisplayMember picks the field shown in the edit box, and ValueMember picks the field
        ' stored as EditValue. ValueMember uses the same string index as GridColumn1's FieldName,
        ' so the first popup column shows the stored value.
        Me.SearchLookUpEdit1.Properties.DisplayMember = StringTable.GetString(275322)
        ' NullText is the text the editor shows while its EditValue is empty.
        Me.SearchLookUpEdit1.Properties.NullText = StringTable.GetString(5437)
        ' The five grid columns are added to SearchLookUpEdit1View below, so the popup shows its
        ' rows through this view and those columns.
        Me.SearchLookUpEdit1.Properties.PopupView = Me.SearchLookUpEdit1View
        Me.SearchLookUpEdit1.Properties.ValueMember = StringTable.GetString(16747)
        Me.SearchLookUpEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(87464), EmbeddedData.ReadInt32(87468))
        Me.SearchLookUpEdit1.TabIndex = EmbeddedData.ReadInt32(87472)
        '
        'SearchLookUpEdit1View
        '
        Me.SearchLookUpEdit1View.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5})
        ' The focus style is an integer cast to its enum. Each option flag below is an integer
        ' tested against zero: for example, a stored 2 makes Editable True and a stored 0 makes it
        ' False.
        Me.SearchLookUpEdit1View.FocusRectStyle = CType(EmbeddedData.ReadInt32(87500), DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle)
        Me.SearchLookUpEdit1View.Name = StringTable.GetString(27249)
        Me.SearchLookUpEdit1View.OptionsBehavior.Editable = EmbeddedData.ReadInt32(87504) <> 0
        Me.SearchLookUpEdit1View.OptionsSelection.EnableAppearanceFocusedCell = EmbeddedData.ReadInt32(87508) <> 0
        Me.SearchLookUpEdit1View.OptionsView.ShowGroupPanel = EmbeddedData.ReadInt32(87512) <> 0
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(87516), EmbeddedData.ReadInt32(87520))
        Me.LabelControl1.Name = StringTable.GetString(31789)
        Me.LabelControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(87524), EmbeddedData.ReadInt32(87528))
        Me.LabelControl1.TabIndex = EmbeddedData.ReadInt32(87532)
        ' Uses the same string index as GridColumn1's Caption, so this label and the first popup
        ' column show the same text.
        Me.LabelControl1.Text = StringTable.GetString(16732)
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(87536), EmbeddedData.ReadInt32(87540))
        Me.LabelControl2.Name = StringTable.GetString(28854)
        Me.LabelControl2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(87544), EmbeddedData.ReadInt32(87548))
        ' The title image is fetched from the form resources using a key from StringTable. If no
        ' resource has that key, GetObject returns Nothing and the title shows no image. A
        ' resource that is not an Image makes the CType throw InvalidCastException.
        ToolTipTitleItem1.ImageOptions.Image = CType(resources.GetObject(StringTable.GetString(671)), System.Drawing.Image)
        ' All four tooltips use these same title and body string indexes. Only the image key
        ' differs from label to label.
        ToolTipTitleItem1.Text = StringTable.GetString(368878)
        ' LeftIndent shifts the body text away from the tooltip's left edge by the amount read
        ' here.
        ToolTipItem1.LeftIndent = EmbeddedData.ReadInt32(87552)
        ToolTipItem1.Text = StringTable.GetString(368899)
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        ' Each tooltip object belongs to one label, so changing SuperToolTip1 affects
        ' LabelControl2 only.
        Me.LabelControl2.SuperTip = SuperToolTip1
        Me.LabelControl2.TabIndex = EmbeddedData.ReadInt32(87556)
        Me.LabelControl2.Text = StringTable.GetString(378821)
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(87560), EmbeddedData.ReadInt32(87564))
        Me.ComboBoxEdit1.Name = StringTable.GetString(378860)
        ' ComboBoxEdit1 gets two buttons. The first is a plain predefined button. The second uses
        ' the long EditorButton constructor, which also sets a caption, a width, three Boolean
        ' flags, a keyboard shortcut cast from a Keys value, an empty tooltip string, no tag, no
        ' SuperTip and a tooltip anchor.
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(87576), DevExpress.XtraEditors.Controls.ButtonPredefines)), New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(87584), DevExpress.XtraEditors.Controls.ButtonPredefines), StringTable.GetString(369734), EmbeddedData.ReadInt32(87588), EmbeddedData.ReadInt32(87592) <> 0, EmbeddedData.ReadInt32(87596) <> 0, EmbeddedData.ReadInt32(87600) <> 0, EditorButtonImageOptions1, New DevExpress.Utils.KeyShortcut(CType(EmbeddedData.ReadInt32(87604), System.Windows.Forms.Keys)), SerializableAppearanceObject1, SerializableAppearanceObject2, SerializableAppearanceObject3, SerializableAppearanceObject4, "", Nothing, Nothing, CType(EmbeddedData.ReadInt32(87608), DevExpress.Utils.ToolTipAnchor))})
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(87612), EmbeddedData.ReadInt32(87616))
        Me.ComboBoxEdit1.TabIndex = EmbeddedData.ReadInt32(87620)
        '
        'LabelControl3
        '
        Me.LabelControl3.Appearance.Font = New System.Drawing.Font(StringTable.GetString(25292), EmbeddedData.ReadSingle(87624))
        Me.LabelControl3.Appearance.ForeColor = System.Drawing.Color.FromArgb(EmbeddedData.ReadInt32(87628), EmbeddedData.ReadInt32(87632), EmbeddedData.ReadInt32(87636))
        Me.LabelControl3.Appearance.Options.UseFont = EmbeddedData.ReadInt32(87640) <> 0
        Me.LabelControl3.Appearance.Options.UseForeColor = EmbeddedData.ReadInt32(87644) <> 0
        Me.LabelControl3.AutoSizeMode = CType(EmbeddedData.ReadInt32(87648), DevExpress.XtraEditors.LabelAutoSizeMode)
        Me.LabelControl3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(87652), EmbeddedData.ReadInt32(87656))
        Me.LabelControl3.Name = StringTable.GetString(29182)
        Me.LabelControl3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(87660), EmbeddedData.ReadInt32(87664))
        ToolTipTitleItem2.ImageOptions.Image = CType(resources.GetObject(StringTable.GetString(700)), System.Drawing.Image)
        ToolTipTitleItem2.Text = StringTable.GetString(368878)
        ToolTipItem2.LeftIndent = EmbeddedData.ReadInt32(87668)
        ToolTipItem2.Text = StringTable.GetString(368899)
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.LabelControl3.SuperTip = SuperToolTip2
        Me.LabelControl3.TabIndex = EmbeddedData.ReadInt32(87672)
        Me.LabelControl3.Text = StringTable.GetString(378903)
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(87676), EmbeddedData.ReadInt32(87680))
        Me.LabelControl4.Name = StringTable.GetString(29100)
        Me.LabelControl4.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(87684), EmbeddedData.ReadInt32(87688))
        ToolTipTitleItem3.ImageOptions.Image = CType(resources.GetObject(StringTable.GetString(1997)), System.Drawing.Image)
        ToolTipTitleItem3.Text = StringTable.GetString(368878)
        ToolTipItem3.LeftIndent = EmbeddedData.ReadInt32(87692)
        ToolTipItem3.Text = StringTable.GetString(368899)
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.LabelControl4.SuperTip = SuperToolTip3
        Me.LabelControl4.TabIndex = EmbeddedData.ReadInt32(87696)
        Me.LabelControl4.Text = StringTable.GetString(25916)
        '
        'MemoEdit1
        '
        Me.MemoEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(87700), EmbeddedData.ReadInt32(87704))
        Me.MemoEdit1.Name = StringTable.GetString(59697)
        ' MaxLength caps the text in DetailEdit2 and referenceEdit too, since those names refer to
        ' this same memo.
        Me.MemoEdit1.Properties.MaxLength = EmbeddedData.ReadInt32(87708)
        Me.MemoEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(87712), EmbeddedData.ReadInt32(87716))
        Me.MemoEdit1.TabIndex = EmbeddedData.ReadInt32(87720)
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(87724), EmbeddedData.ReadInt32(87728))
        Me.LabelControl5.Name = StringTable.GetString(29246)
        Me.LabelControl5.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(87732), EmbeddedData.ReadInt32(87736))
        ToolTipTitleItem4.ImageOptions.Image = CType(resources.GetObject(StringTable.GetString(2028)), System.Drawing.Image)
        ToolTipTitleItem4.Text = StringTable.GetString(368878)
        ToolTipItem4.LeftIndent = EmbeddedData.ReadInt32(87740)
        ToolTipItem4.Text = StringTable.GetString(368899)
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.LabelControl5.SuperTip = SuperToolTip4
        Me.LabelControl5.TabIndex = EmbeddedData.ReadInt32(87744)
        Me.LabelControl5.Text = StringTable.GetString(369181)
        '
        'SpinEdit1
        '
        Me.SpinEdit1.EditValue = New Decimal(New Integer() {EmbeddedData.ReadInt32(87756), EmbeddedData.ReadInt32(87764), EmbeddedData.ReadInt32(87772), EmbeddedData.ReadInt32(87780)})
        Me.SpinEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(87784), EmbeddedData.ReadInt32(87788))
        Me.SpinEdit1.Name = StringTable.GetString(369202)
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(87800), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        ' The firing mode decides whether EditValueChanged is raised on every change or after a
        ' delay. AmountEdit, which names this same editor, raises the same event.
        Me.SpinEdit1.Properties.EditValueChangedFiringMode = CType(EmbeddedData.ReadInt32(87804), DevExpress.XtraEditors.Controls.EditValueChangedFiringMode)
        ' Each Decimal here, like EditValue above, is built from four integers. The first three
        ' are the low, middle and high 32 bits of the magnitude. The fourth is a flags word whose
        ' bits 16 to 23 hold the scale and bit 31 the sign. For example, {5, 0, 0, 0} is 5 and
        ' {15, 0, 0, 65536} is 1.5 (scale 1). Other flag bits, or a scale above 28, make the
        ' constructor throw ArgumentException.
        Me.SpinEdit1.Properties.Increment = New Decimal(New Integer() {EmbeddedData.ReadInt32(87816), EmbeddedData.ReadInt32(87824), EmbeddedData.ReadInt32(87832), EmbeddedData.ReadInt32(87840)})
        ' The mask from StringTable controls which text the spin editor accepts while the user
        ' types.
        Me.SpinEdit1.Properties.Mask.EditMask = StringTable.GetString(33026)
        ' In a DevExpress spin editor, MaxValue and MinValue both at zero mean no range limit.
        ' Otherwise, typed or spun values are kept between them.
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {EmbeddedData.ReadInt32(87852), EmbeddedData.ReadInt32(87860), EmbeddedData.ReadInt32(87868), EmbeddedData.ReadInt32(87876)})
        Me.SpinEdit1.Properties.MinValue = New Decimal(New Integer() {EmbeddedData.ReadInt32(87888), EmbeddedData.ReadInt32(87896), EmbeddedData.ReadInt32(87904), EmbeddedData.ReadInt32(87912)})
        Me.SpinEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(87916), EmbeddedData.ReadInt32(87920))
        Me.SpinEdit1.TabIndex = EmbeddedData.ReadInt32(87924)
        '
        'GroupControl1
        '
        Me.GroupControl1.Anchor = CType(EmbeddedData.ReadInt32(87928), System.Windows.Forms.AnchorStyles)
        Me.GroupControl1.BorderStyle = CType(EmbeddedData.ReadInt32(87932), DevExpress.XtraEditors.Controls.BorderStyles)
        ' The four picture controls are children of GroupControl1. Their Locations below are
        ' relative to the group, not the form, and they move with it.
        Me.GroupControl1.Controls.Add(Me.PictureEdit1)
        Me.GroupControl1.Controls.Add(Me.SimpleButton1)
        Me.GroupControl1.Controls.Add(Me.SimpleButton2)
        Me.GroupControl1.Controls.Add(Me.ImageSlider1)
        Me.GroupControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(87936), EmbeddedData.ReadInt32(87940))
        Me.GroupControl1.Name = StringTable.GetString(28062)
        Me.GroupControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(87944), EmbeddedData.ReadInt32(87948))
        Me.GroupControl1.TabIndex = EmbeddedData.ReadInt32(87952)
        Me.GroupControl1.Text = StringTable.GetString(132035)
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(87956), EmbeddedData.ReadInt32(87960))
        Me.PictureEdit1.Name = StringTable.GetString(60076)
        Me.PictureEdit1.Properties.ShowMenu = EmbeddedData.ReadInt32(87964) <> 0
        Me.PictureEdit1.Properties.SizeMode = CType(EmbeddedData.ReadInt32(87968), DevExpress.XtraEditors.Controls.PictureSizeMode)
        Me.PictureEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(87972), EmbeddedData.ReadInt32(87976))
        Me.PictureEdit1.TabIndex = EmbeddedData.ReadInt32(87980)
        ' PictureEdit1's visibility comes from data. While hidden, it still holds its image, and
        ' its aliases can still set one.
        Me.PictureEdit1.Visible = EmbeddedData.ReadInt32(87984) <> 0
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(87988), EmbeddedData.ReadInt32(87992))
        Me.SimpleButton1.Name = StringTable.GetString(367080)
        Me.SimpleButton1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(87996), EmbeddedData.ReadInt32(88000))
        Me.SimpleButton1.TabIndex = EmbeddedData.ReadInt32(88004)
        Me.SimpleButton1.Text = StringTable.GetString(370750)
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(88008), EmbeddedData.ReadInt32(88012))
        Me.SimpleButton2.Name = StringTable.GetString(370777)
        Me.SimpleButton2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(88016), EmbeddedData.ReadInt32(88020))
        Me.SimpleButton2.TabIndex = EmbeddedData.ReadInt32(88024)
        Me.SimpleButton2.Text = StringTable.GetString(370800)
        '
        'ImageSlider1
        '
        Me.ImageSlider1.AutoSlide = CType(EmbeddedData.ReadInt32(88028), DevExpress.XtraEditors.Controls.AutoSlide)
        ' AutoSlide and AutoSlideInterval decide whether the slider advances through its images by
        ' itself, and how often.
        Me.ImageSlider1.AutoSlideInterval = EmbeddedData.ReadInt32(88032)
        Me.ImageSlider1.LayoutMode = CType(EmbeddedData.ReadInt32(88036), DevExpress.Utils.Drawing.ImageLayoutMode)
        Me.ImageSlider1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(88040), EmbeddedData.ReadInt32(88044))
        Me.ImageSlider1.Name = StringTable.GetString(370495)
        Me.ImageSlider1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(88048), EmbeddedData.ReadInt32(88052))
        Me.ImageSlider1.TabIndex = EmbeddedData.ReadInt32(88056)
        Me.ImageSlider1.Text = StringTable.GetString(370520)
        '
        'GroupControl2
        '
        Me.GroupControl2.BorderStyle = CType(EmbeddedData.ReadInt32(88060), DevExpress.XtraEditors.Controls.BorderStyles)
        Me.GroupControl2.Controls.Add(Me.SimpleButton3)
        Me.GroupControl2.Controls.Add(Me.SimpleButton4)
        Me.GroupControl2.Controls.Add(Me.SimpleButton5)
        ' GroupControl2's Dock value comes from data. Docking recalculates the position and at
        ' least one dimension, so the Location and Size set just after take full effect only when
        ' the value is DockStyle.None.
        Me.GroupControl2.Dock = CType(EmbeddedData.ReadInt32(88064), System.Windows.Forms.DockStyle)
        Me.GroupControl2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(88068), EmbeddedData.ReadInt32(88072))
        Me.GroupControl2.Name = StringTable.GetString(31552)
        Me.GroupControl2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(88076), EmbeddedData.ReadInt32(88080))
        Me.GroupControl2.TabIndex = EmbeddedData.ReadInt32(88084)
        ' Name and Text use the same string index, so the group's caption equals its control name.
        Me.GroupControl2.Text = StringTable.GetString(31552)
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(88088), EmbeddedData.ReadInt32(88092))
        Me.SimpleButton3.Name = StringTable.GetString(59663)
        Me.SimpleButton3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(88096), EmbeddedData.ReadInt32(88100))
        Me.SimpleButton3.TabIndex = EmbeddedData.ReadInt32(88104)
        Me.SimpleButton3.Text = StringTable.GetString(202524)
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Anchor = CType(EmbeddedData.ReadInt32(88108), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton4.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(88112), EmbeddedData.ReadInt32(88116))
        Me.SimpleButton4.Name = StringTable.GetString(57395)
        Me.SimpleButton4.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(88120), EmbeddedData.ReadInt32(88124))
        Me.SimpleButton4.TabIndex = EmbeddedData.ReadInt32(88128)
        Me.SimpleButton4.Text = StringTable.GetString(57412)
        '
        'SimpleButton5
        '
        Me.SimpleButton5.Anchor = CType(EmbeddedData.ReadInt32(88132), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton5.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(88136), EmbeddedData.ReadInt32(88140))
        Me.SimpleButton5.Name = StringTable.GetString(23565)
        Me.SimpleButton5.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(88144), EmbeddedData.ReadInt32(88148))
        Me.SimpleButton5.TabIndex = EmbeddedData.ReadInt32(88152)
        Me.SimpleButton5.Text = StringTable.GetString(23584)
        '
        'DateEdit1
        '
        Me.DateEdit1.EditValue = SessionSettings.Value
        ' The initial date set just above comes from SessionSettings.Value instead of
        ' EmbeddedData. It is read once, when this method runs.
        Me.DateEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(88156), EmbeddedData.ReadInt32(88160))
        Me.DateEdit1.Name = StringTable.GetString(321348)
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(88172), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        ' DateEdit1 has one predefined button on the editor and another in its calendar's time
        ' section. Each button's kind comes from EmbeddedData.
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(88184), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(88188), EmbeddedData.ReadInt32(88192))
        Me.DateEdit1.TabIndex = EmbeddedData.ReadInt32(88196)
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(88200), EmbeddedData.ReadInt32(88204))
        Me.LabelControl6.Name = StringTable.GetString(33360)
        Me.LabelControl6.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(88208), EmbeddedData.ReadInt32(88212))
        Me.LabelControl6.TabIndex = EmbeddedData.ReadInt32(88216)
        Me.LabelControl6.Text = StringTable.GetString(20593)
        '
        'XtraOpenFileDialog1
        '
        Me.XtraOpenFileDialog1.FileName = StringTable.GetString(33541)
        '
        'CheckEdit1
        '
        Me.CheckEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(88220), EmbeddedData.ReadInt32(88224))
        ' No checked state is set here, so CheckEdit1 starts unchecked. ActiveCheck and
        ' costGroupEdit read the same state.
        Me.CheckEdit1.Name = StringTable.GetString(363315)
        Me.CheckEdit1.Properties.Caption = StringTable.GetString(331308)
        Me.CheckEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(88228), EmbeddedData.ReadInt32(88232))
        Me.CheckEdit1.TabIndex = EmbeddedData.ReadInt32(88236)
        '
        'SimpleButton6
        '
        Me.SimpleButton6.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(88240), EmbeddedData.ReadInt32(88244))
        Me.SimpleButton6.Name = StringTable.GetString(331335)
        Me.SimpleButton6.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(88248), EmbeddedData.ReadInt32(88252))
        Me.SimpleButton6.TabIndex = EmbeddedData.ReadInt32(88256)
        Me.SimpleButton6.Text = StringTable.GetString(331366)
        ' SimpleButton6 is the _showTaskButton wired to ShowTaskDialog. Its visibility comes from
        ' data, and the user cannot click it while it is hidden.
        Me.SimpleButton6.Visible = EmbeddedData.ReadInt32(88260) <> 0
        '
        'CheckEdit2
        '
        Me.CheckEdit2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(88264), EmbeddedData.ReadInt32(88268))
        Me.CheckEdit2.Name = StringTable.GetString(369221)
        ' CheckEdit2 is also reached as dtKiemSoChungTu and _createTaskCheck.
        Me.CheckEdit2.Properties.Caption = StringTable.GetString(369244)
        Me.CheckEdit2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(88272), EmbeddedData.ReadInt32(88276))
        Me.CheckEdit2.TabIndex = EmbeddedData.ReadInt32(88280)
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = StringTable.GetString(16732)
        Me.GridColumn1.FieldName = StringTable.GetString(16747)
        Me.GridColumn1.Name = StringTable.GetString(16955)
        ' VisibleIndex is assigned after Visible, so it decides the outcome. A negative index
        ' hides the column even if Visible was read as True. Visible columns are placed left to
        ' right by ascending index.
        Me.GridColumn1.Visible = EmbeddedData.ReadInt32(88284) <> 0
        Me.GridColumn1.VisibleIndex = EmbeddedData.ReadInt32(88288)
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = StringTable.GetString(16783)
        Me.GridColumn2.FieldName = StringTable.GetString(16806)
        Me.GridColumn2.Name = StringTable.GetString(26622)
        Me.GridColumn2.Visible = EmbeddedData.ReadInt32(88292) <> 0
        Me.GridColumn2.VisibleIndex = EmbeddedData.ReadInt32(88296)
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = StringTable.GetString(16850)
        Me.GridColumn3.FieldName = StringTable.GetString(16869)
        Me.GridColumn3.Name = StringTable.GetString(26706)
        Me.GridColumn3.Visible = EmbeddedData.ReadInt32(88300) <> 0
        Me.GridColumn3.VisibleIndex = EmbeddedData.ReadInt32(88304)
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = StringTable.GetString(16911)
        Me.GridColumn4.FieldName = StringTable.GetString(16934)
        Me.GridColumn4.Name = StringTable.GetString(26776)
        Me.GridColumn4.Visible = EmbeddedData.ReadInt32(88308) <> 0
        Me.GridColumn4.VisibleIndex = EmbeddedData.ReadInt32(88312)
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = StringTable.GetString(31292)
        Me.GridColumn5.FieldName = StringTable.GetString(35411)
        Me.GridColumn5.Name = StringTable.GetString(26645)
        ' GridColumn5 is last in the AddRange array, but its place on screen depends only on its
        ' VisibleIndex.
        Me.GridColumn5.Visible = EmbeddedData.ReadInt32(88316) <> 0
        Me.GridColumn5.VisibleIndex = EmbeddedData.ReadInt32(88320)
        '
        'ImageImportForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(EmbeddedData.ReadSingle(88324), EmbeddedData.ReadSingle(88328))
        Me.AutoScaleMode = CType(EmbeddedData.ReadInt32(88332), System.Windows.Forms.AutoScaleMode)
        Me.ClientSize = New System.Drawing.Size(EmbeddedData.ReadInt32(88336), EmbeddedData.ReadInt32(88340))
        ' Controls added earlier sit in front of those added later in the z-order, so CheckEdit2
        ' is drawn over overlapping controls added after it. Docked controls are laid out from the
        ' back of that order forward.
        Me.Controls.Add(Me.CheckEdit2)
        Me.Controls.Add(Me.CheckEdit1)
        Me.Controls.Add(Me.SimpleButton6)
        Me.Controls.Add(Me.DateEdit1)
        Me.Controls.Add(Me.LabelControl6)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.MemoEdit1)
        Me.Controls.Add(Me.ComboBoxEdit1)
        Me.Controls.Add(Me.SearchLookUpEdit1)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.LabelControl5)
        Me.Controls.Add(Me.LabelControl4)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.SpinEdit1)
        ' The border style and start position are integers from data cast to their enums. CType
        ' does not check the range, so an integer that matches no enum member still casts without
        ' error.
        Me.FormBorderStyle = CType(EmbeddedData.ReadInt32(88344), System.Windows.Forms.FormBorderStyle)
        Me.Name = StringTable.GetString(378946)
        Me.StartPosition = CType(EmbeddedData.ReadInt32(88348), System.Windows.Forms.FormStartPosition)
        Me.Text = StringTable.GetString(11112)
        CType(Me.SearchLookUpEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SearchLookUpEdit1View, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MemoEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        ' The ResumeLayout flag, read from data, decides whether the group lays out its children
        ' immediately.
        Me.GroupControl1.ResumeLayout(EmbeddedData.ReadInt32(88352) <> 0)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageSlider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(EmbeddedData.ReadInt32(88356) <> 0)
        CType(Me.DateEdit1.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        ' The final ResumeLayout flag may skip the immediate layout, so PerformLayout forces one
        ' right after. That pass applies the docking of GroupControl2 and TxtKullanici and the
        ' anchors against the final ClientSize.
        Me.ResumeLayout(EmbeddedData.ReadInt32(88360) <> 0)
        Me.PerformLayout()
    End Sub

    ''' <summary>
    ''' Because these fields are WithEvents, assigning a control to one attaches any Handles-clause
    ''' handlers declared for that field. They all stay Nothing until InitializeControls runs.
    ''' </summary>
    Friend WithEvents SearchLookUpEdit1 As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LabelControl1, LabelControl2, LabelControl3, LabelControl4, LabelControl5, LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ComboBoxEdit1 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents MemoEdit1 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents GroupControl1, GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents SimpleButton1, SimpleButton2, SimpleButton3, SimpleButton4, SimpleButton5, SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImageSlider1 As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents XtraOpenFileDialog1 As DevExpress.XtraEditors.XtraOpenFileDialog
    Friend WithEvents CheckEdit1, CheckEdit2 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumn1, GridColumn2, GridColumn3, GridColumn4, GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The alias fields have the same types as the controls assigned to them in InitializeControls.
    ''' Each is a second name for an existing instance, not a separate control, so disposing the
    ''' control through one name leaves every other name pointing at the disposed control.
    ''' </summary>
    Friend WithEvents NameEdit, H02dLngCariKodu, ctrlridNhomKho As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents TaskListEdit, DetailEdit1, ctrlPhieuChuyenKho As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents DetailEdit2, referenceEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents AmountEdit As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents CodeEdit, DateTarih, ctrlrdogridKho As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ActiveCheck, costGroupEdit, dtKiemSoChungTu As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents Kapsayici, PhotoList, PreviewEdit, detailView As DevExpress.XtraEditors.Controls.ImageSlider
    Friend WithEvents DefaultPhotoEdit, PicResim As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents PhotoDeleteButton, ImageActionButton, PhotoAddButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Gb_Senetli, Gb_Nakit As DevExpress.XtraEditors.GroupControl
    ''' <summary>
    ''' TxtKullanici is created in InitializeControls apart from the numbered controls and is docked
    ''' to the bottom of the form.
    ''' </summary>
    Friend WithEvents TxtKullanici As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' Returns ExportContext.AuthCredentials.UserName each time it is read, so the value follows
    ''' whatever credentials ExportContext holds at that moment; nothing is stored on the form.
    ''' Being Private, it can be read only by this form's own code.
    ''' </summary>
    Private ReadOnly Property KUL_ADI As String
        Get
            Return ExportContext.AuthCredentials.UserName
        End Get
    End Property
End Class
