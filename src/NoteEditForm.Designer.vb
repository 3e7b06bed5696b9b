<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NoteEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.GroupControlAlt = New DevExpress.XtraEditors.GroupControl()
        Me.DeleteButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ExitButton = New DevExpress.XtraEditors.SimpleButton()
        Me.SaveButton = New DevExpress.XtraEditors.SimpleButton()
        Me.InputGroup = New DevExpress.XtraEditors.GroupControl()
        Me.ShowOnOpenCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.OwnerLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.TaskGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.TitleColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.StatusColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DueDateColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PriorityColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AssigneeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DescriptionMemo = New DevExpress.XtraEditors.MemoEdit()
        Me.DueDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.NoteTypeCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ShowOnMobileCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.CreateTaskCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.AlarmLabel = New DevExpress.XtraEditors.LabelControl()
        Me.DescriptionLabel = New DevExpress.XtraEditors.LabelControl()
        Me.TitleLabel = New DevExpress.XtraEditors.LabelControl()
        Me.TypeLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ShowTaskButton = New DevExpress.XtraEditors.SimpleButton()
        Me.DockingHost = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        CType(Me.GroupControlAlt, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlAlt.SuspendLayout()
        CType(Me.InputGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InputGroup.SuspendLayout()
        CType(Me.ShowOnOpenCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaskGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescriptionMemo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DueDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DueDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoteTypeCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ShowOnMobileCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreateTaskCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockingHost, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupControlAlt
        '
        Me.GroupControlAlt.BorderStyle = CType(EmbeddedData.ReadInt32(76340), DevExpress.XtraEditors.Controls.BorderStyles)
        Me.GroupControlAlt.Controls.Add(Me.DeleteButton)
        Me.GroupControlAlt.Controls.Add(Me.ExitButton)
        Me.GroupControlAlt.Controls.Add(Me.SaveButton)
        Me.GroupControlAlt.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.GroupControlAlt.Location = New System.Drawing.Point(0, 272)
        Me.GroupControlAlt.Name = "GroupControlAlt"
        Me.GroupControlAlt.Size = New System.Drawing.Size(1151, 59)
        Me.GroupControlAlt.TabIndex = 27
        Me.GroupControlAlt.Text = "GroupControl1"
        '
        'DeleteButton
        '
        Me.DeleteButton.Anchor = CType(EmbeddedData.ReadInt32(76368), System.Windows.Forms.AnchorStyles)
        Me.DeleteButton.Location = New System.Drawing.Point(818, 18)
        Me.DeleteButton.Name = "CmdSil"
        Me.DeleteButton.Size = New System.Drawing.Size(97, 25)
        Me.DeleteButton.TabIndex = 10
        Me.DeleteButton.Text = "SİL"
        '
        'ExitButton
        '
        Me.ExitButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ExitButton.Location = New System.Drawing.Point(1047, 28)
        Me.ExitButton.Name = "CmdCikis"
        Me.ExitButton.Size = New System.Drawing.Size(97, 25)
        Me.ExitButton.TabIndex = 41
        Me.ExitButton.Text = "ÇIKIŞ"
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveButton.Location = New System.Drawing.Point(942, 28)
        Me.SaveButton.Name = "CmdKaydet"
        Me.SaveButton.Size = New System.Drawing.Size(97, 25)
        Me.SaveButton.TabIndex = 42
        Me.SaveButton.Text = "KAYDET"
        '
        'InputGroup
        '
        Me.InputGroup.BorderStyle = CType(EmbeddedData.ReadInt32(76440), DevExpress.XtraEditors.Controls.BorderStyles)
        Me.InputGroup.Controls.Add(Me.ShowOnOpenCheck)
        Me.InputGroup.Controls.Add(Me.OwnerLookUp)
        Me.InputGroup.Controls.Add(Me.DescriptionMemo)
        Me.InputGroup.Controls.Add(Me.DueDateEdit)
        Me.InputGroup.Controls.Add(Me.NoteTypeCombo)
        Me.InputGroup.Controls.Add(Me.ShowOnMobileCheck)
        Me.InputGroup.Controls.Add(Me.CreateTaskCheck)
        Me.InputGroup.Controls.Add(Me.AlarmLabel)
        Me.InputGroup.Controls.Add(Me.DescriptionLabel)
        Me.InputGroup.Controls.Add(Me.TitleLabel)
        Me.InputGroup.Controls.Add(Me.TypeLabel)
        Me.InputGroup.Controls.Add(Me.ShowTaskButton)
        Me.InputGroup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.InputGroup.Location = New System.Drawing.Point(0, 0)
        Me.InputGroup.Name = "GroupControl1"
        Me.InputGroup.Size = New System.Drawing.Size(1151, 272)
        Me.InputGroup.TabIndex = 0
        Me.InputGroup.Text = "GroupControl1"
        '
        'ShowOnOpenCheck
        '
        Me.ShowOnOpenCheck.Location = New System.Drawing.Point(11, 198)
        Me.ShowOnOpenCheck.Name = "CheckAcilistaGoster"
        Me.ShowOnOpenCheck.Properties.Caption = "AÇILIŞTA GÖSTER"
        Me.ShowOnOpenCheck.Size = New System.Drawing.Size(608, 20)
        Me.ShowOnOpenCheck.TabIndex = 15
        '
        'OwnerLookUp
        '
        Me.OwnerLookUp.EditValue = EmbeddedData.ReadDouble(76488)
        Me.OwnerLookUp.Location = New System.Drawing.Point(118, 64)
        Me.OwnerLookUp.Name = "TxtYibf"
        Me.OwnerLookUp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.OwnerLookUp.Properties.DisplayMember = ResourceStrings2.GetString2(275322)
        Me.OwnerLookUp.Properties.NullText = ""
        Me.OwnerLookUp.Properties.View = Me.TaskGridView
        Me.OwnerLookUp.Properties.ValueMember = "YIBF_NO"
        Me.OwnerLookUp.Size = New System.Drawing.Size(797, 20)
        Me.OwnerLookUp.TabIndex = 2
        '
        'TaskGridView
        '
        Me.TaskGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.TitleColumn, Me.StatusColumn, Me.DueDateColumn, Me.PriorityColumn, Me.AssigneeColumn})
        Me.TaskGridView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.TaskGridView.Name = "GridView2"
        Me.TaskGridView.OptionsBehavior.Editable = False
        Me.TaskGridView.OptionsSelection.EnableAppearanceFocusedCell = EmbeddedData.ReadInt32(76560) <> 0
        Me.TaskGridView.OptionsView.ShowGroupPanel = False
        '
        'TitleColumn
        '
        Me.TitleColumn.Caption = ResourceStrings2.GetString2(16732)
        Me.TitleColumn.FieldName = "YIBF_NO"
        Me.TitleColumn.Name = "GridColumn4"
        Me.TitleColumn.Visible = True
        Me.TitleColumn.VisibleIndex = EmbeddedData.ReadInt32(76572)
        '
        'StatusColumn
        '
        Me.StatusColumn.Caption = "İÇ YÖNERGE BAŞLIĞI"
        Me.StatusColumn.FieldName = "YIBF_TANIM"
        Me.StatusColumn.Name = "GridColumn7"
        Me.StatusColumn.Visible = True
        Me.StatusColumn.VisibleIndex = EmbeddedData.ReadInt32(76580)
        '
        'DueDateColumn
        '
        Me.DueDateColumn.Caption = "GİREN"
        Me.DueDateColumn.FieldName = "KISI_ISIM"
        Me.DueDateColumn.Name = "GridColumn8"
        Me.DueDateColumn.Visible = True
        Me.DueDateColumn.VisibleIndex = EmbeddedData.ReadInt32(76588)
        '
        'PriorityColumn
        '
        Me.PriorityColumn.Caption = "KAYIT TARİHİ"
        Me.PriorityColumn.FieldName = "KAYIT_TARIHI"
        Me.PriorityColumn.Name = "GridColumn9"
        Me.PriorityColumn.Visible = True
        Me.PriorityColumn.VisibleIndex = EmbeddedData.ReadInt32(76596)
        '
        'AssigneeColumn
        '
        Me.AssigneeColumn.Caption = "GÜNCELLEYEN"
        Me.AssigneeColumn.FieldName = "GUNCELLEYEN"
        Me.AssigneeColumn.Name = "GridColumn10"
        Me.AssigneeColumn.Visible = True
        Me.AssigneeColumn.VisibleIndex = EmbeddedData.ReadInt32(76604)
        '
        'DescriptionMemo
        '
        Me.DescriptionMemo.Location = New System.Drawing.Point(118, 104)
        Me.DescriptionMemo.Name = "TxtAciklama"
        Me.DescriptionMemo.Properties.MaxLength = EmbeddedData.ReadInt32(76616)
        Me.DescriptionMemo.Size = New System.Drawing.Size(797, 48)
        Me.DescriptionMemo.TabIndex = 13
        '
        'DueDateEdit
        '
        Me.DueDateEdit.EditValue = Nothing
        Me.DueDateEdit.Location = New System.Drawing.Point(118, 22)
        Me.DueDateEdit.Name = "TxtTarih"
        Me.DueDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(76648), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DueDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(76660), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DueDateEdit.Size = New System.Drawing.Size(797, 20)
        Me.DueDateEdit.TabIndex = 6
        '
        'NoteTypeCombo
        '
        Me.NoteTypeCombo.Location = New System.Drawing.Point(118, 146)
        Me.NoteTypeCombo.Name = "TxtNotTuru"
        Me.NoteTypeCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(EmbeddedData.ReadInt32(76692), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.NoteTypeCombo.Properties.DropDownRows = 12
        Me.NoteTypeCombo.Properties.MaxLength = EmbeddedData.ReadInt32(76700)
        Me.NoteTypeCombo.Properties.TextEditStyle = CType(EmbeddedData.ReadInt32(76704), DevExpress.XtraEditors.Controls.TextEditStyles)
        Me.NoteTypeCombo.Size = New System.Drawing.Size(797, 20)
        Me.NoteTypeCombo.TabIndex = 11
        '
        'ShowOnMobileCheck
        '
        Me.ShowOnMobileCheck.Location = New System.Drawing.Point(11, 244)
        Me.ShowOnMobileCheck.Name = "Checkmobildegoster"
        Me.ShowOnMobileCheck.Properties.Caption = "NOT MOBİL UYGULAMADA GÖRÜNSÜN"
        Me.ShowOnMobileCheck.Size = New System.Drawing.Size(608, 20)
        Me.ShowOnMobileCheck.TabIndex = 15
        Me.ShowOnMobileCheck.Visible = EmbeddedData.ReadInt32(76740) <> 0
        '
        'CreateTaskCheck
        '
        Me.CreateTaskCheck.Location = New System.Drawing.Point(11, 221)
        Me.CreateTaskCheck.Name = "CheckGorevolustur"
        Me.CreateTaskCheck.Properties.Caption = "GÖREV OLUŞTUR"
        Me.CreateTaskCheck.Size = New System.Drawing.Size(608, 20)
        Me.CreateTaskCheck.TabIndex = 15
        '
        'AlarmLabel
        '
        Me.AlarmLabel.Location = New System.Drawing.Point(11, 113)
        Me.AlarmLabel.Name = "LabelControl4"
        Me.AlarmLabel.Size = New System.Drawing.Size(85, 13)
        Me.AlarmLabel.TabIndex = 36
        Me.AlarmLabel.Text = "AÇIKLAMA BAŞLIK"
        '
        'DescriptionLabel
        '
        Me.DescriptionLabel.Location = New System.Drawing.Point(11, 155)
        Me.DescriptionLabel.Name = "LabelControl3"
        Me.DescriptionLabel.Size = New System.Drawing.Size(28, 13)
        Me.DescriptionLabel.TabIndex = 37
        Me.DescriptionLabel.Text = ResourceStrings2.GetString2(20593)
        '
        'TitleLabel
        '
        Me.TitleLabel.Location = New System.Drawing.Point(11, 29)
        Me.TitleLabel.Name = "LabelControl1"
        Me.TitleLabel.Size = New System.Drawing.Size(28, 13)
        Me.TitleLabel.TabIndex = 35
        Me.TitleLabel.Text = "Tarih :"
        '
        'TypeLabel
        '
        Me.TypeLabel.Location = New System.Drawing.Point(11, 70)
        Me.TypeLabel.Name = "LabelControl2"
        Me.TypeLabel.Size = New System.Drawing.Size(29, 13)
        Me.TypeLabel.TabIndex = 31
        Me.TypeLabel.Text = ResourceStrings2.GetString2(16732)
        '
        'ShowTaskButton
        '
        Me.ShowTaskButton.Location = New System.Drawing.Point(715, 18)
        Me.ShowTaskButton.Name = "CmdGoreviGoster"
        Me.ShowTaskButton.Size = New System.Drawing.Size(97, 25)
        Me.ShowTaskButton.TabIndex = 10
        Me.ShowTaskButton.Text = "GÖREVİ GÖSTER"
        Me.ShowTaskButton.Visible = EmbeddedData.ReadInt32(76864) <> 0
        '
        'DockingHost
        '
        Me.DockingHost.Form = Me
        Me.DockingHost.TopZIndexControls.AddRange(New String() {ResourceStrings2.GetString2(298178), ResourceStrings2.GetString2(298247), ResourceStrings2.GetString2(298336), ResourceStrings2.GetString2(298397), ResourceStrings2.GetString2(298458), ResourceStrings2.GetString2(298523), ResourceStrings2.GetString2(298608), ResourceStrings2.GetString2(298689), ResourceStrings2.GetString2(298790), ResourceStrings2.GetString2(298875), ResourceStrings2.GetString2(298944)})
        '
        'NoteEditForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(EmbeddedData.ReadSingle(76916), EmbeddedData.ReadSingle(76920))
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1151, 331)
        Me.Controls.Add(Me.InputGroup)
        Me.Controls.Add(Me.GroupControlAlt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "FRMACIKLAMA"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        CType(Me.GroupControlAlt, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlAlt.ResumeLayout(False)
        CType(Me.InputGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.InputGroup.ResumeLayout(False)
        Me.InputGroup.PerformLayout()
        CType(Me.ShowOnOpenCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TaskGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescriptionMemo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DueDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DueDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoteTypeCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ShowOnMobileCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreateTaskCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockingHost, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents GroupControlAlt As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ExitButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SaveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents InputGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TypeLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AlarmLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DescriptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ShowOnMobileCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DeleteButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DescriptionMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents DueDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents NoteTypeCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents OwnerLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents TaskGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TitleColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents StatusColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DueDateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PriorityColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AssigneeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DockingHost As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents ShowTaskButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CreateTaskCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ShowOnOpenCheck As DevExpress.XtraEditors.CheckEdit
End Class
