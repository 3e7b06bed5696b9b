Partial Public NotInheritable Class CheckedSelectionDialog
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Try
        Me._components = New System.ComponentModel.Container()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me._components)
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.cboloaihang = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDienGiai = New DevExpress.XtraEditors.MemoEdit()
        Me.CheckedComboBoxEdit1 = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.CheckedComboBoxEdit2 = New DevExpress.XtraEditors.CheckedComboBoxEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.filterEdit = New DevExpress.DataAccess.UI.FilterEditorControl()
        Me.grvList = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.grList = New DevExpress.XtraGrid.GridControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.XtraOpenFileDialog1 = New DevExpress.XtraEditors.XtraOpenFileDialog(Me._components)
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboloaihang.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDienGiai.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckedComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.grvList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grList, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(12820), EmbeddedData.ReadInt32(12824))
        Me.LabelControl1.Name = StringTable.GetString(28854)
        Me.LabelControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(12828), EmbeddedData.ReadInt32(12832))
        Me.LabelControl1.TabIndex = EmbeddedData.ReadInt32(12836)
        Me.LabelControl1.Text = StringTable.GetString(59044)
        '
        'TextEdit1
        '
        Me.TextEdit1.EditValue = ""
        Me.TextEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(12840), EmbeddedData.ReadInt32(12844))
        Me.TextEdit1.Name = StringTable.GetString(59051)
        Me.TextEdit1.Properties.MaxLength = EmbeddedData.ReadInt32(12848)
        Me.TextEdit1.Properties.NullText = StringTable.GetString(59074)
        Me.TextEdit1.Properties.NullValuePromptShowForEmptyValue = EmbeddedData.ReadInt32(12852) <> 0
        Me.TextEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(12856), EmbeddedData.ReadInt32(12860))
        Me.TextEdit1.TabIndex = EmbeddedData.ReadInt32(12864)
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(12868), EmbeddedData.ReadInt32(12872))
        Me.LabelControl2.Name = StringTable.GetString(29182)
        Me.LabelControl2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(12876), EmbeddedData.ReadInt32(12880))
        Me.LabelControl2.TabIndex = EmbeddedData.ReadInt32(12884)
        Me.LabelControl2.Text = StringTable.GetString(27385)
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(12888), EmbeddedData.ReadInt32(12892))
        Me.LabelControl3.Name = StringTable.GetString(29100)
        Me.LabelControl3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(12896), EmbeddedData.ReadInt32(12900))
        Me.LabelControl3.TabIndex = EmbeddedData.ReadInt32(12904)
        Me.LabelControl3.Text = StringTable.GetString(59153)
        '
        'cboloaihang
        '
        Me.cboloaihang.EditValue = ""
        Me.cboloaihang.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(12908), EmbeddedData.ReadInt32(12912))
        Me.cboloaihang.Name = StringTable.GetString(59166)
        Me.cboloaihang.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(12924), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cboloaihang.Properties.Items.AddRange(New Object() {StringTable.GetString(59185), StringTable.GetString(59220), StringTable.GetString(59277), StringTable.GetString(59332), StringTable.GetString(59397)})
        Me.cboloaihang.Properties.MaxLength = EmbeddedData.ReadInt32(12952)
        Me.cboloaihang.Properties.NullText = StringTable.GetString(59452)
        Me.cboloaihang.Properties.NullValuePromptShowForEmptyValue = EmbeddedData.ReadInt32(12956) <> 0
        Me.cboloaihang.Properties.TextEditStyle = CType(EmbeddedData.ReadInt32(12960), DevExpress.XtraEditors.Controls.TextEditStyles)
        Me.cboloaihang.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(12964), EmbeddedData.ReadInt32(12968))
        Me.cboloaihang.TabIndex = EmbeddedData.ReadInt32(12972)
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(12976), EmbeddedData.ReadInt32(12980))
        Me.LabelControl4.Name = StringTable.GetString(29246)
        Me.LabelControl4.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(12984), EmbeddedData.ReadInt32(12988))
        Me.LabelControl4.TabIndex = EmbeddedData.ReadInt32(12992)
        Me.LabelControl4.Text = StringTable.GetString(59511)
        '
        'ComboBoxEdit2
        '
        Me.ComboBoxEdit2.EditValue = ""
        Me.ComboBoxEdit2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(12996), EmbeddedData.ReadInt32(13000))
        Me.ComboBoxEdit2.Name = StringTable.GetString(59528)
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(13012), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEdit2.Properties.MaxLength = EmbeddedData.ReadInt32(13016)
        Me.ComboBoxEdit2.Properties.NullText = StringTable.GetString(59549)
        Me.ComboBoxEdit2.Properties.NullValuePrompt = StringTable.GetString(59549)
        Me.ComboBoxEdit2.Properties.NullValuePromptShowForEmptyValue = EmbeddedData.ReadInt32(13020) <> 0
        Me.ComboBoxEdit2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13024), EmbeddedData.ReadInt32(13028))
        Me.ComboBoxEdit2.TabIndex = EmbeddedData.ReadInt32(13032)
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13036), EmbeddedData.ReadInt32(13040))
        Me.LabelControl5.Name = StringTable.GetString(33360)
        Me.LabelControl5.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13044), EmbeddedData.ReadInt32(13048))
        Me.LabelControl5.TabIndex = EmbeddedData.ReadInt32(13052)
        Me.LabelControl5.Text = StringTable.GetString(59634)
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Anchor = CType(EmbeddedData.ReadInt32(13056), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13060), EmbeddedData.ReadInt32(13064))
        Me.SimpleButton1.Name = StringTable.GetString(59663)
        Me.SimpleButton1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13068), EmbeddedData.ReadInt32(13072))
        Me.SimpleButton1.TabIndex = EmbeddedData.ReadInt32(13076)
        Me.SimpleButton1.Text = StringTable.GetString(59676)
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Anchor = CType(EmbeddedData.ReadInt32(13080), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13084), EmbeddedData.ReadInt32(13088))
        Me.SimpleButton2.Name = StringTable.GetString(23565)
        Me.SimpleButton2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13092), EmbeddedData.ReadInt32(13096))
        Me.SimpleButton2.TabIndex = EmbeddedData.ReadInt32(13100)
        Me.SimpleButton2.Text = StringTable.GetString(23584)
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Anchor = CType(EmbeddedData.ReadInt32(13104), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton3.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13108), EmbeddedData.ReadInt32(13112))
        Me.SimpleButton3.Name = StringTable.GetString(57395)
        Me.SimpleButton3.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13116), EmbeddedData.ReadInt32(13120))
        Me.SimpleButton3.TabIndex = EmbeddedData.ReadInt32(13124)
        Me.SimpleButton3.Text = StringTable.GetString(57412)
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13128), EmbeddedData.ReadInt32(13132))
        Me.LabelControl6.Name = StringTable.GetString(33267)
        Me.LabelControl6.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13136), EmbeddedData.ReadInt32(13140))
        Me.LabelControl6.TabIndex = EmbeddedData.ReadInt32(13144)
        Me.LabelControl6.Text = StringTable.GetString(25916)
        '
        'txtDienGiai
        '
        Me.txtDienGiai.EditValue = ""
        Me.txtDienGiai.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13148), EmbeddedData.ReadInt32(13152))
        Me.txtDienGiai.Name = StringTable.GetString(59697)
        Me.txtDienGiai.Properties.MaxLength = EmbeddedData.ReadInt32(13156)
        Me.txtDienGiai.Properties.NullText = StringTable.GetString(59720)
        Me.txtDienGiai.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13160), EmbeddedData.ReadInt32(13164))
        Me.txtDienGiai.TabIndex = EmbeddedData.ReadInt32(13168)
        '
        'CheckedComboBoxEdit1
        '
        Me.CheckedComboBoxEdit1.EditValue = ""
        Me.CheckedComboBoxEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13172), EmbeddedData.ReadInt32(13176))
        Me.CheckedComboBoxEdit1.Name = StringTable.GetString(59759)
        Me.CheckedComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(13188), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CheckedComboBoxEdit1.Properties.DisplayMember = StringTable.GetString(27514)
        Me.CheckedComboBoxEdit1.Properties.NullText = StringTable.GetString(59776)
        Me.CheckedComboBoxEdit1.Properties.ValueMember = StringTable.GetString(20649)
        Me.CheckedComboBoxEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13192), EmbeddedData.ReadInt32(13196))
        Me.CheckedComboBoxEdit1.TabIndex = EmbeddedData.ReadInt32(13200)
        '
        'CheckedComboBoxEdit2
        '
        Me.CheckedComboBoxEdit2.EditValue = ""
        Me.CheckedComboBoxEdit2.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13204), EmbeddedData.ReadInt32(13208))
        Me.CheckedComboBoxEdit2.Name = StringTable.GetString(59859)
        Me.CheckedComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(13220), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CheckedComboBoxEdit2.Properties.DisplayMember = StringTable.GetString(20632)
        Me.CheckedComboBoxEdit2.Properties.NullText = StringTable.GetString(59892)
        Me.CheckedComboBoxEdit2.Properties.NullValuePromptShowForEmptyValue = EmbeddedData.ReadInt32(13224) <> 0
        Me.CheckedComboBoxEdit2.Properties.ValueMember = StringTable.GetString(21345)
        Me.CheckedComboBoxEdit2.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13228), EmbeddedData.ReadInt32(13232))
        Me.CheckedComboBoxEdit2.TabIndex = EmbeddedData.ReadInt32(13236)
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13240), EmbeddedData.ReadInt32(13244))
        Me.LabelControl7.Name = StringTable.GetString(59971)
        Me.LabelControl7.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13248), EmbeddedData.ReadInt32(13252))
        Me.LabelControl7.TabIndex = EmbeddedData.ReadInt32(13256)
        Me.LabelControl7.Visible = EmbeddedData.ReadInt32(13260) <> 0
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.filterEdit)
        Me.GroupControl1.Controls.Add(Me.grList)
        Me.GroupControl1.Controls.Add(Me.PictureEdit1)
        Me.GroupControl1.Controls.Add(Me.SimpleButton4)
        Me.GroupControl1.Controls.Add(Me.LabelControl8)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.CheckedComboBoxEdit2)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.CheckedComboBoxEdit1)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.txtDienGiai)
        Me.GroupControl1.Controls.Add(Me.LabelControl9)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.TextEdit1)
        Me.GroupControl1.Controls.Add(Me.cboloaihang)
        Me.GroupControl1.Controls.Add(Me.ComboBoxEdit2)
        Me.GroupControl1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13264), EmbeddedData.ReadInt32(13268))
        Me.GroupControl1.Name = StringTable.GetString(28062)
        Me.GroupControl1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13272), EmbeddedData.ReadInt32(13276))
        Me.GroupControl1.TabIndex = EmbeddedData.ReadInt32(13280)
        Me.GroupControl1.Text = StringTable.GetString(60002)
        '
        'filterEdit
        '
        Me.filterEdit.ActiveView = CType(EmbeddedData.ReadInt32(13284), DevExpress.XtraFilterEditor.FilterEditorActiveView)
        Me.filterEdit.AppearanceEmptyValueColor = System.Drawing.Color.Empty
        Me.filterEdit.AppearanceFieldNameColor = System.Drawing.Color.Empty
        Me.filterEdit.AppearanceGroupOperatorColor = System.Drawing.Color.Empty
        Me.filterEdit.AppearanceOperatorColor = System.Drawing.Color.Empty
        Me.filterEdit.AppearanceValueColor = System.Drawing.Color.Empty
        Me.filterEdit.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13288), EmbeddedData.ReadInt32(13292))
        Me.filterEdit.Name = StringTable.GetString(60035)
        Me.filterEdit.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13296), EmbeddedData.ReadInt32(13300))
        Me.filterEdit.SourceControl = Me.grvList
        Me.filterEdit.TabIndex = EmbeddedData.ReadInt32(13304)
        Me.filterEdit.Text = StringTable.GetString(60035)
        Me.filterEdit.UseMenuForOperandsAndOperators = EmbeddedData.ReadInt32(13308) <> 0
        Me.filterEdit.Visible = EmbeddedData.ReadInt32(13312) <> 0
        '
        'grvList
        '
        Me.grvList.GridControl = Me.grList
        Me.grvList.Name = StringTable.GetString(13958)
        '
        'grList
        '
        Me.grList.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13316), EmbeddedData.ReadInt32(13320))
        Me.grList.MainView = Me.grvList
        Me.grList.Name = StringTable.GetString(29013)
        Me.grList.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13324), EmbeddedData.ReadInt32(13328))
        Me.grList.TabIndex = EmbeddedData.ReadInt32(13332)
        Me.grList.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.grvList})
        Me.grList.Visible = EmbeddedData.ReadInt32(13344) <> 0
        '
        'PictureEdit1
        '
        Me.PictureEdit1.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13348), EmbeddedData.ReadInt32(13352))
        Me.PictureEdit1.Name = StringTable.GetString(60076)
        Me.PictureEdit1.Properties.ShowMenu = EmbeddedData.ReadInt32(13356) <> 0
        Me.PictureEdit1.Properties.SizeMode = CType(EmbeddedData.ReadInt32(13360), DevExpress.XtraEditors.Controls.PictureSizeMode)
        Me.PictureEdit1.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13364), EmbeddedData.ReadInt32(13368))
        Me.PictureEdit1.TabIndex = EmbeddedData.ReadInt32(13372)
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13376), EmbeddedData.ReadInt32(13380))
        Me.SimpleButton4.Name = StringTable.GetString(53272)
        Me.SimpleButton4.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13384), EmbeddedData.ReadInt32(13388))
        Me.SimpleButton4.TabIndex = EmbeddedData.ReadInt32(13392)
        Me.SimpleButton4.Text = StringTable.GetString(60101)
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13396), EmbeddedData.ReadInt32(13400))
        Me.LabelControl8.Name = StringTable.GetString(31789)
        Me.LabelControl8.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13404), EmbeddedData.ReadInt32(13408))
        Me.LabelControl8.TabIndex = EmbeddedData.ReadInt32(13412)
        Me.LabelControl8.Text = StringTable.GetString(60108)
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(EmbeddedData.ReadInt32(13416), EmbeddedData.ReadInt32(13420))
        Me.LabelControl9.Name = StringTable.GetString(26085)
        Me.LabelControl9.Size = New System.Drawing.Size(EmbeddedData.ReadInt32(13424), EmbeddedData.ReadInt32(13428))
        Me.LabelControl9.TabIndex = EmbeddedData.ReadInt32(13432)
        Me.LabelControl9.Text = StringTable.GetString(60117)
        Me.LabelControl9.Visible = EmbeddedData.ReadInt32(13436) <> 0
        '
        'XtraOpenFileDialog1
        '
        Me.XtraOpenFileDialog1.FileName = StringTable.GetString(33541)
        '
        'CheckedSelectionDialog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(EmbeddedData.ReadSingle(13440), EmbeddedData.ReadSingle(13444))
        Me.AutoScaleMode = CType(EmbeddedData.ReadInt32(13448), System.Windows.Forms.AutoScaleMode)
        Me.ClientSize = New System.Drawing.Size(EmbeddedData.ReadInt32(13452), EmbeddedData.ReadInt32(13456))
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.LabelControl7)
        Me.Controls.Add(Me.SimpleButton3)
        Me.Controls.Add(Me.SimpleButton2)
        Me.Controls.Add(Me.SimpleButton1)
        Me.FormBorderStyle = CType(EmbeddedData.ReadInt32(13460), System.Windows.Forms.FormBorderStyle)
        Me.Name = StringTable.GetString(60130)
        Me.StartPosition = CType(EmbeddedData.ReadInt32(13464), System.Windows.Forms.FormStartPosition)
        Me.Text = StringTable.GetString(60161)
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboloaihang.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDienGiai.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedComboBoxEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckedComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(EmbeddedData.ReadInt32(13468) <> 0)
        Me.GroupControl1.PerformLayout()
        CType(Me.grvList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grList, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(EmbeddedData.ReadInt32(13472) <> 0)
        Me.PerformLayout()
        Me._nameLabel = Me.LabelControl1
        Me._listNameEdit = Me.TextEdit1
        Me._contentLabel = Me.LabelControl2
        Me._groupLabel = Me.LabelControl3
        Me._contentComboBox = Me.cboloaihang
        Me._roleLabel = Me.LabelControl4
        Me._groupNameComboBox = Me.ComboBoxEdit2
        Me._columnsLabel = Me.LabelControl5
        Me._deleteButton = Me.SimpleButton1
        Me._saveButton = Me.SimpleButton2
        Me._closeButton = Me.SimpleButton3
        Me._descriptionLabel2 = Me.LabelControl6
        Me._descriptionMemo = Me.txtDienGiai
        Me._roleIdCheckedComboBox = Me.CheckedComboBoxEdit1
        Me._columnsCheckedComboBox = Me.CheckedComboBoxEdit2
        Me._idLabel = Me.LabelControl7
        Me._groupControl = Me.GroupControl1
        Me._simpleButton = Me.SimpleButton4
        Me._iconLabel = Me.LabelControl8
        Me._openFileDialog = Me.XtraOpenFileDialog1
        Me._pictureEdit = Me.PictureEdit1
        Me._gridControl = Me.grList
        Me._gridView = Me.grvList
        Me._descriptionLabel = Me.LabelControl9
        Me._filterEditor = Me.filterEdit
        Me.GroupsCheckedCombo = Me.CheckedComboBoxEdit2
        Me.ImageFileDialog = Me.XtraOpenFileDialog1
        Me.NameEdit = Me.TextEdit1
        Me.KindComboBox = Me.cboloaihang
        Me.ListEdit = Me.CheckedComboBoxEdit1
        Me.DescriptionEdit = Me.ComboBoxEdit2
        Me.NoteEdit = Me.txtDienGiai
        Me.PictureEdit = Me.PictureEdit1
        Me.IdEdit = Me.LabelControl7
        Me.PreviewPicture = Me.PictureEdit1
        Me.GroupCombo = Me.ComboBoxEdit2
        Me.ListLookup = Me.CheckedComboBoxEdit1
        Me.TitleEdit = Me.TextEdit1
        Me.RatioEdit = Me.cboloaihang
        Me.CheckedItemsEdit = Me.CheckedComboBoxEdit2
        Me.ConfirmButton = Me.SimpleButton1
        AddHandler Me.SimpleButton1.Click, AddressOf Me.OnDeleteClick
        AddHandler Me.SimpleButton2.Click, AddressOf Me.OnSaveClick
        AddHandler Me.SimpleButton3.Click, AddressOf Me.OnCloseClick
        AddHandler Me.SimpleButton4.Click, AddressOf Me.LoadSelectedImages
        AddHandler Me.Load, AddressOf Me.LoadRecord
        AddHandler Me.Load, AddressOf Me.OnFormLoad
        Catch ex As Exception
            ExceptionReporter.ShowException(ex, Me)
            Throw
        End Try

    End Sub

End Class
