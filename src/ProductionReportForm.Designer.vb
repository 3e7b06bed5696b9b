<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProductionReportForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If components IsNot Nothing Then
                components.Dispose()
            End If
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
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.ReportNo7Column = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TablePropertiesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenSiteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenManufacturingMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ColumnPropertiesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintButton = New DevExpress.XtraEditors.SimpleButton()
        Me.EndDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ListButton = New DevExpress.XtraEditors.SimpleButton()
        Me.InfoLabel = New DevExpress.XtraEditors.LabelControl()
        Me.StartDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.FilterGroup = New DevExpress.XtraEditors.GroupControl()
        Me.AddManufacturingButton = New DevExpress.XtraEditors.SimpleButton()
        Me.ReportGrid = New DevExpress.XtraGrid.GridControl()
        Me.ReportView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FourteenthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FifteenthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SixteenthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FirstColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SecondColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ThirdColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FourthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FifthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EighthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SixthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SeventhColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NinthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EleventhColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ReportNo28Column = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ThirteenthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridContextMenu.SuspendLayout()
        CType(Me.EndDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FilterGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterGroup.SuspendLayout()
        CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridColumnraporNo7
        '
        Me.ReportNo7Column.Caption = "Report No 7"
        Me.ReportNo7Column.FieldName = "ReportNo7"
        Me.ReportNo7Column.Name = "GridColumnraporNo7"
        Me.ReportNo7Column.Visible = True
        Me.ReportNo7Column.VisibleIndex = 5
        '
        'TabloÖzellikleriToolStripMenuItem
        '
        Me.TablePropertiesMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TablePropertiesMenuItem.Name = "TabloÖzellikleriToolStripMenuItem"
        Me.TablePropertiesMenuItem.Size = New System.Drawing.Size(177, 26)
        Me.TablePropertiesMenuItem.Text = "Tablo Özellikleri"
        '
        'ToolStripMenuItem1
        '
        Me.MenuSeparator.Name = "ToolStripMenuItem1"
        Me.MenuSeparator.Size = New System.Drawing.Size(174, 6)
        '
        'ŞantiyeyiAçToolStripMenuItem
        '
        Me.OpenSiteMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OpenSiteMenuItem.Name = "ŞantiyeyiAçToolStripMenuItem"
        Me.OpenSiteMenuItem.Size = New System.Drawing.Size(177, 26)
        Me.OpenSiteMenuItem.Text = "Şir Gönder"
        '
        'mnImalatAc
        '
        Me.OpenManufacturingMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.OpenManufacturingMenuItem.Name = "mnImalatAc"
        Me.OpenManufacturingMenuItem.Size = New System.Drawing.Size(177, 26)
        Me.OpenManufacturingMenuItem.Text = "İmalat Aç"
        '
        'ContextMenuStrip1
        '
        Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenManufacturingMenuItem, Me.OpenSiteMenuItem, Me.MenuSeparator, Me.ColumnPropertiesMenuItem, Me.TablePropertiesMenuItem})
        Me.GridContextMenu.Name = "ContextMenuStrip1"
        Me.GridContextMenu.Size = New System.Drawing.Size(178, 130)
        '
        'SütunÖzellikleriToolStripMenuItem
        '
        Me.ColumnPropertiesMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ColumnPropertiesMenuItem.Name = "SütunÖzellikleriToolStripMenuItem"
        Me.ColumnPropertiesMenuItem.Size = New System.Drawing.Size(177, 26)
        Me.ColumnPropertiesMenuItem.Text = "Sütun Özellikleri"
        '
        'CmdYazdir
        '
        Me.PrintButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintButton.ImageOptions.SvgImage = AppResources.exporttoxlsx_16x16
        Me.PrintButton.Location = New System.Drawing.Point(569, 13)
        Me.PrintButton.Name = "CmdYazdir"
        Me.PrintButton.Size = New System.Drawing.Size(71, 31)
        Me.PrintButton.TabIndex = 117
        Me.PrintButton.Text = "Yazdır"
        '
        'DateEdit2
        '
        Me.EndDateEdit.EditValue = Nothing
        Me.EndDateEdit.Location = New System.Drawing.Point(119, 19)
        Me.EndDateEdit.Name = "DateEdit2"
        Me.EndDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EndDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EndDateEdit.Size = New System.Drawing.Size(102, 28)
        Me.EndDateEdit.TabIndex = 113
        '
        'Cmdlistele
        '
        Me.ListButton.ImageOptions.SvgImage = AppResources.refresh_16x16
        Me.ListButton.Location = New System.Drawing.Point(227, 13)
        Me.ListButton.Name = "Cmdlistele"
        Me.ListButton.Size = New System.Drawing.Size(71, 31)
        Me.ListButton.TabIndex = 110
        Me.ListButton.Text = "Listele"
        '
        'LabelControl1
        '
        Me.InfoLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.InfoLabel.Location = New System.Drawing.Point(16, 26)
        Me.InfoLabel.Name = "LabelControl1"
        Me.InfoLabel.Size = New System.Drawing.Size(10, 14)
        Me.InfoLabel.TabIndex = 116
        Me.InfoLabel.Text = "-"
        '
        'DateEdit1
        '
        Me.StartDateEdit.EditValue = Nothing
        Me.StartDateEdit.Location = New System.Drawing.Point(8, 19)
        Me.StartDateEdit.Name = "DateEdit1"
        Me.StartDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StartDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StartDateEdit.Size = New System.Drawing.Size(102, 28)
        Me.StartDateEdit.TabIndex = 112
        '
        'GroupControl1
        '
        Me.FilterGroup.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.FilterGroup.Controls.Add(Me.AddManufacturingButton)
        Me.FilterGroup.Controls.Add(Me.PrintButton)
        Me.FilterGroup.Controls.Add(Me.EndDateEdit)
        Me.FilterGroup.Controls.Add(Me.ListButton)
        Me.FilterGroup.Controls.Add(Me.InfoLabel)
        Me.FilterGroup.Controls.Add(Me.StartDateEdit)
        Me.FilterGroup.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterGroup.Location = New System.Drawing.Point(0, 0)
        Me.FilterGroup.Name = "GroupControl1"
        Me.FilterGroup.Size = New System.Drawing.Size(904, 55)
        Me.FilterGroup.TabIndex = 12
        Me.FilterGroup.Text = "GroupControl1"
        '
        'CmdImalatEkle
        '
        Me.AddManufacturingButton.ImageOptions.SvgImage = AppResources.add_16x16
        Me.AddManufacturingButton.Location = New System.Drawing.Point(309, 13)
        Me.AddManufacturingButton.Name = "CmdImalatEkle"
        Me.AddManufacturingButton.Size = New System.Drawing.Size(93, 31)
        Me.AddManufacturingButton.TabIndex = 118
        Me.AddManufacturingButton.Text = "İmalat Ekle"
        '
        'GridControl1
        '
        Me.ReportGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportGrid.Location = New System.Drawing.Point(0, 55)
        Me.ReportGrid.MainView = Me.ReportView
        Me.ReportGrid.Name = "GridControl1"
        Me.ReportGrid.Size = New System.Drawing.Size(904, 520)
        Me.ReportGrid.TabIndex = 13
        Me.ReportGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ReportView})
        '
        'GridView1
        '
        Me.ReportView.ColumnPanelRowHeight = 30
        Me.ReportView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.FourteenthColumn, Me.FifteenthColumn, Me.SixteenthColumn, Me.FirstColumn, Me.SecondColumn, Me.ThirdColumn, Me.FourthColumn, Me.FifthColumn, Me.EighthColumn, Me.SixthColumn, Me.SeventhColumn, Me.NinthColumn, Me.ReportNo7Column, Me.EleventhColumn, Me.ReportNo28Column, Me.ThirteenthColumn})
        GridFormatRule1.Column = Me.ReportNo7Column
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Expression = "IsNullOrEmpty([ReportNo7])"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        Me.ReportView.FormatRules.Add(GridFormatRule1)
        Me.ReportView.GridControl = Me.ReportGrid
        Me.ReportView.Name = "GridView1"
        Me.ReportView.OptionsBehavior.Editable = False
        Me.ReportView.OptionsFind.AlwaysVisible = True
        Me.ReportView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ReportView.OptionsSelection.EnableAppearanceHideSelection = False
        Me.ReportView.OptionsSelection.MultiSelect = True
        Me.ReportView.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.RowSelect
        Me.ReportView.OptionsView.ShowGroupPanel = False
        Me.ReportView.OptionsView.ShowViewCaption = True
        Me.ReportView.RowHeight = 25
        Me.ReportView.ViewCaption = "İmalatlar"
        Me.ReportView.ViewCaptionHeight = 25
        '
        'GridColumn14
        '
        Me.FourteenthColumn.Caption = "ProductionId"
        Me.FourteenthColumn.FieldName = "ProductionId"
        Me.FourteenthColumn.Name = "GridColumn14"
        Me.FourteenthColumn.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn15
        '
        Me.FifteenthColumn.Caption = "Field15"
        Me.FifteenthColumn.FieldName = "Field15"
        Me.FifteenthColumn.Name = "GridColumn15"
        Me.FifteenthColumn.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn16
        '
        Me.SixteenthColumn.Caption = "Field16"
        Me.SixteenthColumn.FieldName = "Field16"
        Me.SixteenthColumn.Name = "GridColumn16"
        Me.SixteenthColumn.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn1
        '
        Me.FirstColumn.Caption = "Date"
        Me.FirstColumn.FieldName = "Date"
        Me.FirstColumn.Name = "GridColumn1"
        Me.FirstColumn.Visible = True
        Me.FirstColumn.VisibleIndex = 0
        '
        'GridColumn2
        '
        Me.SecondColumn.Caption = "Site"
        Me.SecondColumn.FieldName = "SiteId"
        Me.SecondColumn.Name = "GridColumn2"
        Me.SecondColumn.Visible = True
        Me.SecondColumn.VisibleIndex = 1
        '
        'GridColumn3
        '
        Me.ThirdColumn.Caption = "Column 3"
        Me.ThirdColumn.FieldName = "Field3"
        Me.ThirdColumn.Name = "GridColumn3"
        '
        'GridColumn4
        '
        Me.FourthColumn.Caption = "Column 4"
        Me.FourthColumn.FieldName = "Field4"
        Me.FourthColumn.Name = "GridColumn4"
        '
        'GridColumn5
        '
        Me.FifthColumn.Caption = "Column 5"
        Me.FifthColumn.FieldName = "Field5"
        Me.FifthColumn.Name = "GridColumn5"
        '
        'GridColumn8
        '
        Me.EighthColumn.Caption = "Column 8"
        Me.EighthColumn.FieldName = "Field8"
        Me.EighthColumn.Name = "GridColumn8"
        '
        'GridColumn6
        '
        Me.SixthColumn.Caption = "Column 6"
        Me.SixthColumn.FieldName = "Field6"
        Me.SixthColumn.Name = "GridColumn6"
        Me.SixthColumn.Visible = True
        Me.SixthColumn.VisibleIndex = 2
        '
        'GridColumn7
        '
        Me.SeventhColumn.Caption = "Field7"
        Me.SeventhColumn.FieldName = "Field7"
        Me.SeventhColumn.Name = "GridColumn7"
        Me.SeventhColumn.Visible = True
        Me.SeventhColumn.VisibleIndex = 3
        '
        'GridColumn9
        '
        Me.NinthColumn.Caption = "Column 9"
        Me.NinthColumn.FieldName = "Field9"
        Me.NinthColumn.Name = "GridColumn9"
        Me.NinthColumn.Visible = True
        Me.NinthColumn.VisibleIndex = 4
        '
        'GridColumn11
        '
        Me.EleventhColumn.Caption = "Column 11"
        Me.EleventhColumn.FieldName = "Field11"
        Me.EleventhColumn.Name = "GridColumn11"
        Me.EleventhColumn.Visible = True
        Me.EleventhColumn.VisibleIndex = 6
        '
        'GridColumnRaporNo28
        '
        Me.ReportNo28Column.Caption = "Report No 28"
        Me.ReportNo28Column.FieldName = "ReportNo28"
        Me.ReportNo28Column.Name = "GridColumnRaporNo28"
        Me.ReportNo28Column.Visible = True
        Me.ReportNo28Column.VisibleIndex = 7
        '
        'GridColumn13
        '
        Me.ThirteenthColumn.Caption = "Column 13"
        Me.ThirteenthColumn.FieldName = "Field13"
        Me.ThirteenthColumn.Name = "GridColumn13"
        Me.ThirteenthColumn.Visible = True
        Me.ThirteenthColumn.VisibleIndex = 8
        '
        'imalatListesi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(904, 575)
        Me.Controls.Add(Me.ReportGrid)
        Me.Controls.Add(Me.FilterGroup)
        Me.Name = "imalatListesi"
        Me.Text = "İmalat Listesi"
        Me.GridContextMenu.ResumeLayout(False)
        CType(Me.EndDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FilterGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterGroup.ResumeLayout(False)
        CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TablePropertiesMenuItem As ToolStripMenuItem
    Friend WithEvents MenuSeparator As ToolStripSeparator
    Friend WithEvents OpenSiteMenuItem As ToolStripMenuItem
    Friend WithEvents OpenManufacturingMenuItem As ToolStripMenuItem
    Friend WithEvents GridContextMenu As ContextMenuStrip
    Friend WithEvents ColumnPropertiesMenuItem As ToolStripMenuItem
    Friend WithEvents PrintButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EndDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ListButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents InfoLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StartDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents FilterGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents ReportGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents ReportView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EighthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NinthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ReportNo7Column As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EleventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ReportNo28Column As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirteenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourteenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifteenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixteenthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents AddManufacturingButton As DevExpress.XtraEditors.SimpleButton
End Class
