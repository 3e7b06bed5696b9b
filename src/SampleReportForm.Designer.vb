<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SampleReportForm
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
        Me.SampleLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.SampleGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SampleNameColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SampleCodeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SampleDateColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SampleStatusColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SampleCountColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ReportTitleLabel = New DevExpress.XtraEditors.LabelControl()
        Me.LaboratoryLookUp = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.LaboratoryGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.LaboratoryNameColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LaboratoryCodeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DateLabel = New DevExpress.XtraEditors.LabelControl()
        Me.SampleTypeComboBox = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ResultLabel = New DevExpress.XtraEditors.LabelControl()
        Me.SampleNameLabel = New DevExpress.XtraEditors.LabelControl()
        Me.SampleTypeLabel = New DevExpress.XtraEditors.LabelControl()
        Me.LaboratoryLabel = New DevExpress.XtraEditors.LabelControl()
        Me.DescriptionLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ReportDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ReportNumberEdit = New DevExpress.XtraEditors.TextEdit()
        Me.DescriptionMemo = New DevExpress.XtraEditors.MemoEdit()
        Me.BasisTextEdit = New DevExpress.XtraEditors.TextEdit()
        Me.SaveButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CloseButton = New DevExpress.XtraEditors.SimpleButton()
        Me.DeleteButton = New DevExpress.XtraEditors.SimpleButton()
        Me.CreateTaskCheckEdit = New DevExpress.XtraEditors.CheckEdit()
        Me.ShowTaskButton = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.SampleLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SampleGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LaboratoryLookUp.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LaboratoryGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SampleTypeComboBox.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportNumberEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DescriptionMemo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BasisTextEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CreateTaskCheckEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtYibf
        '
        Me.SampleLookUp.EditValue = EmbeddedData.ReadDouble(86168)
        Me.SampleLookUp.Location = New System.Drawing.Point(114, 9)
        Me.SampleLookUp.Name = "TxtYibf"
        Me.SampleLookUp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SampleLookUp.Properties.DisplayMember = StringTable.GetString2(275322)
        Me.SampleLookUp.Properties.NullText = StringTable.GetString2(5437)
        Me.SampleLookUp.Properties.PopupView = Me.SampleGridView
        Me.SampleLookUp.Properties.ValueMember = StringTable.GetString2(16747)
        Me.SampleLookUp.Size = New System.Drawing.Size(177, 20)
        Me.SampleLookUp.TabIndex = 0
        '
        'GridView2
        '
        Me.SampleGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.SampleNameColumn, Me.SampleCodeColumn, Me.SampleDateColumn, Me.SampleStatusColumn, Me.SampleCountColumn})
        Me.SampleGridView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.SampleGridView.Name = "GridView2"
        Me.SampleGridView.OptionsFind.AlwaysVisible = True
        Me.SampleGridView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.SampleGridView.OptionsView.ShowGroupPanel = False
        '
        'GridColumn4
        '
        Me.SampleNameColumn.Caption = "Kurum"
        Me.SampleNameColumn.FieldName = StringTable.GetString2(16747)
        Me.SampleNameColumn.Name = "GridColumn4"
        Me.SampleNameColumn.Visible = True
        Me.SampleNameColumn.VisibleIndex = 0
        '
        'GridColumn7
        '
        Me.SampleCodeColumn.Caption = StringTable.GetString2(16783)
        Me.SampleCodeColumn.FieldName = StringTable.GetString2(16806)
        Me.SampleCodeColumn.Name = "GridColumn7"
        Me.SampleCodeColumn.Visible = True
        Me.SampleCodeColumn.VisibleIndex = 1
        '
        'GridColumn8
        '
        Me.SampleDateColumn.Caption = StringTable.GetString2(16850)
        Me.SampleDateColumn.FieldName = StringTable.GetString2(16869)
        Me.SampleDateColumn.Name = "GridColumn8"
        Me.SampleDateColumn.Visible = True
        Me.SampleDateColumn.VisibleIndex = 2
        '
        'GridColumn9
        '
        Me.SampleStatusColumn.Caption = StringTable.GetString2(16911)
        Me.SampleStatusColumn.FieldName = StringTable.GetString2(16934)
        Me.SampleStatusColumn.Name = "GridColumn9"
        Me.SampleStatusColumn.Visible = True
        Me.SampleStatusColumn.VisibleIndex = 3
        '
        'GridColumn10
        '
        Me.SampleCountColumn.Caption = StringTable.GetString2(31292)
        Me.SampleCountColumn.FieldName = StringTable.GetString2(35411)
        Me.SampleCountColumn.Name = "GridColumn10"
        Me.SampleCountColumn.Visible = True
        Me.SampleCountColumn.VisibleIndex = 4
        '
        'LabelControl2
        '
        Me.ReportTitleLabel.Location = New System.Drawing.Point(7, 11)
        Me.ReportTitleLabel.Name = "LabelControl2"
        Me.ReportTitleLabel.Size = New System.Drawing.Size(18, 13)
        Me.ReportTitleLabel.TabIndex = 1
        Me.ReportTitleLabel.Text = "Kurum"
        '
        'TxtLaboratuvar
        '
        Me.LaboratoryLookUp.EditValue = EmbeddedData.ReadDouble(86308)
        Me.LaboratoryLookUp.Location = New System.Drawing.Point(114, 33)
        Me.LaboratoryLookUp.Name = "TxtLaboratuvar"
        Me.LaboratoryLookUp.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.LaboratoryLookUp.Properties.DisplayMember = StringTable.GetString2(275322)
        Me.LaboratoryLookUp.Properties.NullText = StringTable.GetString2(371159)
        Me.LaboratoryLookUp.Properties.PopupView = Me.LaboratoryGridView
        Me.LaboratoryLookUp.Properties.ValueMember = StringTable.GetString2(16747)
        Me.LaboratoryLookUp.Size = New System.Drawing.Size(177, 20)
        Me.LaboratoryLookUp.TabIndex = 2
        '
        'GridView3
        '
        Me.LaboratoryGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.LaboratoryNameColumn, Me.LaboratoryCodeColumn})
        Me.LaboratoryGridView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.LaboratoryGridView.Name = "GridView3"
        Me.LaboratoryGridView.OptionsFind.AlwaysVisible = True
        Me.LaboratoryGridView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.LaboratoryGridView.OptionsView.ShowGroupPanel = False
        '
        'GridColumn3
        '
        Me.LaboratoryNameColumn.Caption = StringTable.GetString2(20649)
        Me.LaboratoryNameColumn.FieldName = StringTable.GetString2(89925)
        Me.LaboratoryNameColumn.Name = "GridColumn3"
        Me.LaboratoryNameColumn.OptionsColumn.AllowEdit = False
        '
        'GridColumn5
        '
        Me.LaboratoryCodeColumn.Caption = StringTable.GetString2(28018)
        Me.LaboratoryCodeColumn.FieldName = StringTable.GetString2(21345)
        Me.LaboratoryCodeColumn.Name = "GridColumn5"
        Me.LaboratoryCodeColumn.Visible = True
        Me.LaboratoryCodeColumn.VisibleIndex = 0
        '
        'LabelControl15
        '
        Me.DateLabel.Location = New System.Drawing.Point(7, 169)
        Me.DateLabel.Name = "LabelControl15"
        Me.DateLabel.Size = New System.Drawing.Size(54, 13)
        Me.DateLabel.TabIndex = 6
        Me.DateLabel.Text = "Numune Tipi"
        '
        'TxtNumuneTipi
        '
        Me.SampleTypeComboBox.EditValue = ""
        Me.SampleTypeComboBox.Location = New System.Drawing.Point(114, 165)
        Me.SampleTypeComboBox.Name = "TxtNumuneTipi"
        Me.SampleTypeComboBox.Properties.AllowNullInput = CType(EmbeddedData.ReadInt32(86416), DevExpress.Utils.DefaultBoolean)
        Me.SampleTypeComboBox.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.SampleTypeComboBox.Properties.Items.AddRange(New Object() {"", "SUBE YERI", "DEVREYE ALMA", "ELDEN TESLIMUM", "KANUN YERI"})
        Me.SampleTypeComboBox.Properties.TextEditStyle = CType(EmbeddedData.ReadInt32(86456), DevExpress.XtraEditors.Controls.TextEditStyles)
        Me.SampleTypeComboBox.Size = New System.Drawing.Size(177, 20)
        Me.SampleTypeComboBox.TabIndex = 5
        '
        'LabelControl14
        '
        Me.ResultLabel.Location = New System.Drawing.Point(7, 149)
        Me.ResultLabel.Name = "LabelControl14"
        Me.ResultLabel.Size = New System.Drawing.Size(58, 13)
        Me.ResultLabel.TabIndex = 4
        Me.ResultLabel.Text = "Numune ID :"
        '
        'LabelControl5
        '
        Me.SampleNameLabel.Location = New System.Drawing.Point(7, 66)
        Me.SampleNameLabel.Name = "LabelControl5"
        Me.SampleNameLabel.Size = New System.Drawing.Size(71, 13)
        Me.SampleNameLabel.TabIndex = 7
        Me.SampleNameLabel.Text = "Kuyu  / Ocak :"
        '
        'LabelControl6
        '
        Me.SampleTypeLabel.Location = New System.Drawing.Point(7, 96)
        Me.SampleTypeLabel.Name = "LabelControl6"
        Me.SampleTypeLabel.Size = New System.Drawing.Size(45, 13)
        Me.SampleTypeLabel.TabIndex = 10
        Me.SampleTypeLabel.Text = "Uyarlama"
        '
        'LabelControl7
        '
        Me.LaboratoryLabel.Location = New System.Drawing.Point(7, 11)
        Me.LaboratoryLabel.Name = "LabelControl7"
        Me.LaboratoryLabel.Size = New System.Drawing.Size(20, 13)
        Me.LaboratoryLabel.TabIndex = 41
        Me.LaboratoryLabel.Text = "Anket"
        '
        'LabelControl8
        '
        Me.DescriptionLabel.Location = New System.Drawing.Point(7, 118)
        Me.DescriptionLabel.Name = "LabelControl8"
        Me.DescriptionLabel.Size = New System.Drawing.Size(38, 13)
        Me.DescriptionLabel.TabIndex = 13
        Me.DescriptionLabel.Text = "Teslimat"
        '
        'TxtRaporTarihi
        '
        Me.ReportDateEdit.EditValue = Nothing
        Me.ReportDateEdit.Location = New System.Drawing.Point(114, 113)
        Me.ReportDateEdit.Name = "TxtRaporTarihi"
        Me.ReportDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ReportDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ReportDateEdit.Size = New System.Drawing.Size(121, 20)
        Me.ReportDateEdit.TabIndex = 16
        '
        'TxtRaporNo
        '
        Me.ReportNumberEdit.Location = New System.Drawing.Point(114, 304)
        Me.ReportNumberEdit.Name = "TxtRaporNo"
        Me.ReportNumberEdit.Properties.MaxLength = EmbeddedData.ReadInt32(86624)
        Me.ReportNumberEdit.Size = New System.Drawing.Size(177, 20)
        Me.ReportNumberEdit.TabIndex = 15
        '
        'TxtAciklama
        '
        Me.DescriptionMemo.Location = New System.Drawing.Point(114, 325)
        Me.DescriptionMemo.Name = "TxtAciklama"
        Me.DescriptionMemo.Properties.MaxLength = EmbeddedData.ReadInt32(86648)
        Me.DescriptionMemo.Size = New System.Drawing.Size(177, 128)
        Me.DescriptionMemo.TabIndex = 82
        '
        'TxtDayanim
        '
        Me.BasisTextEdit.Location = New System.Drawing.Point(114, 89)
        Me.BasisTextEdit.Name = "TxtDayanim"
        Me.BasisTextEdit.Properties.Mask.EditMask = "###,###,###.##"
        Me.BasisTextEdit.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.BasisTextEdit.Size = New System.Drawing.Size(92, 20)
        Me.BasisTextEdit.TabIndex = 83
        '
        'CmdKaydet
        '
        Me.SaveButton.Anchor = CType(EmbeddedData.ReadInt32(86688), System.Windows.Forms.AnchorStyles)
        Me.SaveButton.Location = New System.Drawing.Point(51, 459)
        Me.SaveButton.Name = "CmdKaydet"
        Me.SaveButton.Size = New System.Drawing.Size(75, 23)
        Me.SaveButton.TabIndex = 30
        Me.SaveButton.Text = "Kaydet"
        '
        'CmdKapat
        '
        Me.CloseButton.Anchor = CType(EmbeddedData.ReadInt32(86712), System.Windows.Forms.AnchorStyles)
        Me.CloseButton.Location = New System.Drawing.Point(213, 459)
        Me.CloseButton.Name = "CmdKapat"
        Me.CloseButton.Size = New System.Drawing.Size(78, 23)
        Me.CloseButton.TabIndex = 31
        Me.CloseButton.Text = "Kapat"
        '
        'CmdSil
        '
        Me.DeleteButton.Anchor = CType(EmbeddedData.ReadInt32(86736), System.Windows.Forms.AnchorStyles)
        Me.DeleteButton.Location = New System.Drawing.Point(132, 459)
        Me.DeleteButton.Name = "CmdSil"
        Me.DeleteButton.Size = New System.Drawing.Size(75, 23)
        Me.DeleteButton.TabIndex = 32
        Me.DeleteButton.Text = "Sil"
        '
        'CheckGorevolustur
        '
        Me.CreateTaskCheckEdit.Location = New System.Drawing.Point(114, 62)
        Me.CreateTaskCheckEdit.Name = "CheckGorevolustur"
        Me.CreateTaskCheckEdit.Properties.Caption = "Age Uyarlanmış"
        Me.CreateTaskCheckEdit.Size = New System.Drawing.Size(97, 19)
        Me.CreateTaskCheckEdit.TabIndex = 120
        '
        'CmdGoreviGoster
        '
        Me.ShowTaskButton.Location = New System.Drawing.Point(238, 132)
        Me.ShowTaskButton.Name = "CmdGoreviGoster"
        Me.ShowTaskButton.Size = New System.Drawing.Size(53, 23)
        Me.ShowTaskButton.TabIndex = 122
        Me.ShowTaskButton.Text = "..."
        Me.ShowTaskButton.Enabled = False
        '
        'form_Sevk_TopluAlt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(EmbeddedData.ReadInt32(86816), EmbeddedData.ReadInt32(86820))
        Me.Controls.Add(Me.CreateTaskCheckEdit)
        Me.Controls.Add(Me.DeleteButton)
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.DescriptionMemo)
        Me.Controls.Add(Me.ReportNumberEdit)
        Me.Controls.Add(Me.BasisTextEdit)
        Me.Controls.Add(Me.ReportDateEdit)
        Me.Controls.Add(Me.SampleTypeComboBox)
        Me.Controls.Add(Me.DescriptionLabel)
        Me.Controls.Add(Me.LaboratoryLabel)
        Me.Controls.Add(Me.SampleTypeLabel)
        Me.Controls.Add(Me.SampleNameLabel)
        Me.Controls.Add(Me.ResultLabel)
        Me.Controls.Add(Me.SampleLookUp)
        Me.Controls.Add(Me.ReportTitleLabel)
        Me.Controls.Add(Me.LaboratoryLookUp)
        Me.Controls.Add(Me.DateLabel)
        Me.Controls.Add(Me.ShowTaskButton)
        Me.FormBorderStyle = CType(EmbeddedData.ReadInt32(86824), System.Windows.Forms.FormBorderStyle)
        Me.Name = "form_Sevk_TopluAlt"
        Me.StartPosition = CType(EmbeddedData.ReadInt32(86828), System.Windows.Forms.FormStartPosition)
        Me.Text = "Sevk Toplu Toplu Laboratuvar Belirleme"
        CType(Me.SampleLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SampleGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LaboratoryLookUp.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LaboratoryGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SampleTypeComboBox.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportNumberEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DescriptionMemo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BasisTextEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CreateTaskCheckEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents SampleLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents SampleGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SampleNameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SampleCodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SampleDateColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SampleStatusColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SampleCountColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ReportTitleLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LaboratoryLookUp As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents LaboratoryGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents LaboratoryNameColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LaboratoryCodeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DateLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SampleTypeComboBox As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ResultLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SampleNameLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SampleTypeLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LaboratoryLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DescriptionLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ReportDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ReportNumberEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents DescriptionMemo As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents BasisTextEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents SaveButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CloseButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DeleteButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CreateTaskCheckEdit As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ShowTaskButton As DevExpress.XtraEditors.SimpleButton
End Class
