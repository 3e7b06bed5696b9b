<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BankListForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BankListForm))
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue1 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Dim GridFormatRule2 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleValue2 As DevExpress.XtraEditors.FormatConditionRuleValue = New DevExpress.XtraEditors.FormatConditionRuleValue()
        Me.DepositedColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WithdrawnColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MainGroup = New DevExpress.XtraEditors.GroupControl()
        Me.PrintButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ListButton = New DevExpress.XtraEditors.SimpleButton()
        Me.EndDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.StartDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.InfoLabel = New DevExpress.XtraEditors.LabelControl()
        Me.BankGrid = New DevExpress.XtraGrid.GridControl()
        Me.BankGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SixthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FirstColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SecondColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ThirdColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FourthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SeventyColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EightyThreeColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SeventhColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.AmountEditor = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ColumnPropertiesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TablePropertiesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.MainGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainGroup.SuspendLayout()
        CType(Me.EndDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AmountEditor, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'DepositedColumn
        '
        Me.DepositedColumn.Caption = "alacak"
        Me.DepositedColumn.DisplayFormat.FormatString = "n"
        Me.DepositedColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.DepositedColumn.FieldName = "alacak"
        Me.DepositedColumn.Name = "GridColumnYatan"
        Me.DepositedColumn.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "alacak", "n")})
        Me.DepositedColumn.Visible = True
        Me.DepositedColumn.VisibleIndex = 4
        Me.DepositedColumn.Width = 120
        '
        'WithdrawnColumn
        '
        Me.WithdrawnColumn.Caption = "Çekilen"
        Me.WithdrawnColumn.DisplayFormat.FormatString = "n"
        Me.WithdrawnColumn.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.WithdrawnColumn.FieldName = "borc"
        Me.WithdrawnColumn.Name = "GridColumnCekilen"
        Me.WithdrawnColumn.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Sum, "borc", "n")})
        Me.WithdrawnColumn.Visible = True
        Me.WithdrawnColumn.VisibleIndex = 5
        Me.WithdrawnColumn.Width = 120
        '
        'MainGroup
        '
        Me.MainGroup.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.MainGroup.Controls.Add(Me.PrintButton)
        Me.MainGroup.Controls.Add(Me.ListButton)
        Me.MainGroup.Controls.Add(Me.EndDateEdit)
        Me.MainGroup.Controls.Add(Me.StartDateEdit)
        Me.MainGroup.Controls.Add(Me.InfoLabel)
        Me.MainGroup.Dock = System.Windows.Forms.DockStyle.Top
        Me.MainGroup.Location = New System.Drawing.Point(0, 0)
        Me.MainGroup.Name = "GroupControl1"
        Me.MainGroup.Size = New System.Drawing.Size(1167, 74)
        Me.MainGroup.TabIndex = 0
        Me.MainGroup.Text = "GroupControl1"
        '
        'PrintButton
        '
        Me.PrintButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintButton.ImageOptions.Image = CType(resources.GetObject("CmdYazdir.ImageOptions.Image"), System.Drawing.Image)
        Me.PrintButton.Location = New System.Drawing.Point(593, 11)
        Me.PrintButton.Name = "CmdYazdir"
        Me.PrintButton.Size = New System.Drawing.Size(96, 52)
        Me.PrintButton.TabIndex = 9
        Me.PrintButton.Text = "&Yaz"
        '
        'ListButton
        '
        Me.ListButton.Location = New System.Drawing.Point(481, 11)
        Me.ListButton.Name = "Cmdlistele"
        Me.ListButton.Size = New System.Drawing.Size(106, 52)
        Me.ListButton.TabIndex = 8
        Me.ListButton.Text = "&Listele"
        '
        'EndDateEdit
        '
        Me.EndDateEdit.EditValue = Nothing
        Me.EndDateEdit.Location = New System.Drawing.Point(213, 36)
        Me.EndDateEdit.Name = "DateEdit2"
        Me.EndDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EndDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EndDateEdit.Size = New System.Drawing.Size(139, 20)
        Me.EndDateEdit.TabIndex = 7
        '
        'StartDateEdit
        '
        Me.StartDateEdit.EditValue = Nothing
        Me.StartDateEdit.Location = New System.Drawing.Point(213, 11)
        Me.StartDateEdit.Name = "DateEdit1"
        Me.StartDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StartDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StartDateEdit.Size = New System.Drawing.Size(139, 20)
        Me.StartDateEdit.TabIndex = 6
        '
        'InfoLabel
        '
        Me.InfoLabel.Location = New System.Drawing.Point(31, 15)
        Me.InfoLabel.Name = "LabelControl1"
        Me.InfoLabel.Size = New System.Drawing.Size(49, 13)
        Me.InfoLabel.TabIndex = 5
        Me.InfoLabel.Text = "Yapılma ->"
        '
        'BankGrid
        '
        Me.BankGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BankGrid.Location = New System.Drawing.Point(0, 74)
        Me.BankGrid.MainView = Me.BankGridView
        Me.BankGrid.Name = "GridBanka"
        Me.BankGrid.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.AmountEditor})
        Me.BankGrid.Size = New System.Drawing.Size(1167, 742)
        Me.BankGrid.TabIndex = 1
        Me.BankGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BankGridView})
        '
        'BankGridView
        '
        Me.BankGridView.ColumnPanelRowHeight = 30
        Me.BankGridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.SixthColumn, Me.FirstColumn, Me.SecondColumn, Me.ThirdColumn, Me.FourthColumn, Me.SeventyColumn, Me.EightyThreeColumn, Me.SeventhColumn, Me.DepositedColumn, Me.WithdrawnColumn})
        GridFormatRule1.Column = Me.DepositedColumn
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleValue1.Appearance.ForeColor = System.Drawing.Color.FromArgb(0, 128, 0)
        FormatConditionRuleValue1.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue1.Condition = DevExpress.XtraEditors.FormatCondition.Greater
        FormatConditionRuleValue1.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        GridFormatRule1.Rule = FormatConditionRuleValue1
        GridFormatRule2.Column = Me.WithdrawnColumn
        GridFormatRule2.Name = "Format1"
        FormatConditionRuleValue2.Appearance.ForeColor = System.Drawing.Color.FromArgb(192, 0, 0)
        FormatConditionRuleValue2.Appearance.Options.UseForeColor = True
        FormatConditionRuleValue2.Condition = DevExpress.XtraEditors.FormatCondition.Greater
        FormatConditionRuleValue2.Value1 = New Decimal(New Integer() {0, 0, 0, 0})
        GridFormatRule2.Rule = FormatConditionRuleValue2
        Me.BankGridView.FormatRules.Add(GridFormatRule1)
        Me.BankGridView.FormatRules.Add(GridFormatRule2)
        Me.BankGridView.GridControl = Me.BankGrid
        Me.BankGridView.Name = "GridViewBanka"
        Me.BankGridView.OptionsBehavior.Editable = False
        Me.BankGridView.OptionsSelection.MultiSelect = True
        Me.BankGridView.OptionsView.ShowFooter = True
        Me.BankGridView.OptionsView.ShowViewCaption = True
        Me.BankGridView.RowHeight = 25
        Me.BankGridView.ViewCaption = "Banka Ödemeler Raporu"
        Me.BankGridView.ViewCaptionHeight = 30
        '
        'SixthColumn
        '
        Me.SixthColumn.Caption = "islemTarihi"
        Me.SixthColumn.FieldName = "islemTarihi"
        Me.SixthColumn.Name = "GridColumn6"
        Me.SixthColumn.OptionsColumn.ShowInCustomizationForm = False
        '
        'FirstColumn
        '
        Me.FirstColumn.Caption = "İşlem Tarihi"
        Me.FirstColumn.FieldName = "islemTarihi"
        Me.FirstColumn.Name = "GridColumn1"
        Me.FirstColumn.Visible = True
        Me.FirstColumn.VisibleIndex = 0
        '
        'SecondColumn
        '
        Me.SecondColumn.Caption = "Derkant Tarihi"
        Me.SecondColumn.FieldName = "belgeTarihi"
        Me.SecondColumn.Name = "GridColumn2"
        Me.SecondColumn.Visible = True
        Me.SecondColumn.VisibleIndex = 1
        '
        'ThirdColumn
        '
        Me.ThirdColumn.Caption = "Doküman No"
        Me.ThirdColumn.FieldName = "belgeNo"
        Me.ThirdColumn.Name = "GridColumn3"
        Me.ThirdColumn.Visible = True
        Me.ThirdColumn.VisibleIndex = 2
        '
        'FourthColumn
        '
        Me.FourthColumn.Caption = "Tamamlanma Oranı"
        Me.FourthColumn.FieldName = "farknot"
        Me.FourthColumn.Name = "GridColumn4"
        Me.FourthColumn.Visible = True
        Me.FourthColumn.VisibleIndex = 3
        '
        'SeventyColumn
        '
        Me.SeventyColumn.Caption = "belgeTarihi"
        Me.SeventyColumn.FieldName = "belgeTarihi"
        Me.SeventyColumn.Name = "GridColumn70"
        Me.SeventyColumn.Visible = True
        Me.SeventyColumn.VisibleIndex = 1
        Me.SeventyColumn.Width = 100
        '
        'EightyThreeColumn
        '
        Me.EightyThreeColumn.Caption = "Fiş No"
        Me.EightyThreeColumn.FieldName = "belgeNo"
        Me.EightyThreeColumn.Name = "GridColumn83"
        Me.EightyThreeColumn.Visible = True
        Me.EightyThreeColumn.VisibleIndex = 2
        Me.EightyThreeColumn.Width = 100
        '
        'SeventhColumn
        '
        Me.SeventhColumn.Caption = "Açıklama"
        Me.SeventhColumn.ColumnEdit = Me.AmountEditor
        Me.SeventhColumn.FieldName = "parabirimi"
        Me.SeventhColumn.Name = "GridColumn7"
        Me.SeventhColumn.Visible = True
        Me.SeventhColumn.VisibleIndex = 3
        '
        'AmountEditor
        '
        Me.AmountEditor.AutoHeight = False
        Me.AmountEditor.Mask.EditMask = "n"
        Me.AmountEditor.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.Numeric
        Me.AmountEditor.Name = "RepositoryItemTextEdit1"
        '
        'GridContextMenu
        '
        Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ColumnPropertiesMenuItem, Me.TablePropertiesMenuItem})
        Me.GridContextMenu.Name = "ContextMenuStrip1"
        Me.GridContextMenu.Size = New System.Drawing.Size(157, 48)
        '
        'ColumnPropertiesMenuItem
        '
        Me.ColumnPropertiesMenuItem.Name = "SütunÖzellikleriToolStripMenuItem"
        Me.ColumnPropertiesMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.ColumnPropertiesMenuItem.Text = "Sütun Özellikleri"
        '
        'TablePropertiesMenuItem
        '
        Me.TablePropertiesMenuItem.Name = "TabloÖzellikleriToolStripMenuItem"
        Me.TablePropertiesMenuItem.Size = New System.Drawing.Size(156, 22)
        Me.TablePropertiesMenuItem.Text = "Tablo Özellikleri"
        '
        'BankListForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1167, 816)
        Me.Controls.Add(Me.BankGrid)
        Me.Controls.Add(Me.MainGroup)
        Me.Name = "Rapor_frmBankaListesi"
        Me.Text = "Banka Ödemeler Raporu"
        CType(Me.MainGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainGroup.ResumeLayout(False)
        Me.MainGroup.PerformLayout()
        CType(Me.EndDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AmountEditor, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents MainGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PrintButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ListButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EndDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents StartDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents InfoLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BankGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents BankGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SixthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeventyColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EightyThreeColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AmountEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents DepositedColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents WithdrawnColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ColumnPropertiesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TablePropertiesMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthColumn As DevExpress.XtraGrid.Columns.GridColumn
End Class
