<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class ReportForm3
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Me.ReportGroup = New DevExpress.XtraEditors.GroupControl()
        Me.AddControlButton = New DevExpress.XtraEditors.SimpleButton()
        Me.PrintButton = New DevExpress.XtraEditors.SimpleButton()
        Me.EndDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.ListButton = New DevExpress.XtraEditors.SimpleButton()
        Me.InfoLabel = New DevExpress.XtraEditors.LabelControl()
        Me.StartDateEdit = New DevExpress.XtraEditors.DateEdit()
        Me.DataGrid = New DevExpress.XtraGrid.GridControl()
        Me.DataView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.Column14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Column1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Column2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Column3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Column4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Column5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Column8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Column6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenSiteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenSiteItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ColumnSettingsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableSettingsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.ReportGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReportGroup.SuspendLayout()
        CType(Me.EndDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EndDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StartDateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GridContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'ReportGroup
        '
        Me.ReportGroup.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ReportGroup.Controls.Add(Me.AddControlButton)
        Me.ReportGroup.Controls.Add(Me.PrintButton)
        Me.ReportGroup.Controls.Add(Me.EndDateEdit)
        Me.ReportGroup.Controls.Add(Me.ListButton)
        Me.ReportGroup.Controls.Add(Me.InfoLabel)
        Me.ReportGroup.Controls.Add(Me.StartDateEdit)
        Me.ReportGroup.Dock = System.Windows.Forms.DockStyle.Top
        Me.ReportGroup.Location = New System.Drawing.Point(0, 0)
        Me.ReportGroup.Name = "ReportGroup"
        Me.ReportGroup.Size = New System.Drawing.Size(1000, 70)
        Me.ReportGroup.TabIndex = 0
        Me.ReportGroup.Text = "GroupControl1"
        '
        'AddControlButton
        '
        Me.AddControlButton.ImageOptions.Image = AppResources.add_16x161
        Me.AddControlButton.Location = New System.Drawing.Point(560, 30)
        Me.AddControlButton.Name = "AddControlButton"
        Me.AddControlButton.Size = New System.Drawing.Size(110, 28)
        Me.AddControlButton.TabIndex = 5
        Me.AddControlButton.Text = "Kontrol Ekle"
        '
        'PrintButton
        '
        Me.PrintButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintButton.ImageOptions.Image = AppResources.exporttoxlsx_16x16
        Me.PrintButton.Location = New System.Drawing.Point(880, 30)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(110, 28)
        Me.PrintButton.TabIndex = 4
        Me.PrintButton.Text = "Yazdır"
        '
        'EndDateEdit
        '
        Me.EndDateEdit.EditValue = Nothing
        Me.EndDateEdit.Location = New System.Drawing.Point(260, 34)
        Me.EndDateEdit.Name = "EndDateEdit"
        Me.EndDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EndDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.EndDateEdit.Size = New System.Drawing.Size(120, 20)
        Me.EndDateEdit.TabIndex = 2
        '
        'ListButton
        '
        Me.ListButton.ImageOptions.Image = AppResources.refresh_16x16
        Me.ListButton.Location = New System.Drawing.Point(400, 30)
        Me.ListButton.Name = "ListButton"
        Me.ListButton.Size = New System.Drawing.Size(110, 28)
        Me.ListButton.TabIndex = 3
        Me.ListButton.Text = "Listele"
        '
        'InfoLabel
        '
        Me.InfoLabel.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.InfoLabel.Location = New System.Drawing.Point(12, 36)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Size = New System.Drawing.Size(100, 13)
        Me.InfoLabel.TabIndex = 6
        Me.InfoLabel.Text = "Tarih Aralığı"
        '
        'StartDateEdit
        '
        Me.StartDateEdit.EditValue = Nothing
        Me.StartDateEdit.Location = New System.Drawing.Point(120, 34)
        Me.StartDateEdit.Name = "StartDateEdit"
        Me.StartDateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StartDateEdit.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StartDateEdit.Size = New System.Drawing.Size(120, 20)
        Me.StartDateEdit.TabIndex = 1
        '
        'DataGrid
        '
        Me.DataGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGrid.Location = New System.Drawing.Point(0, 70)
        Me.DataGrid.MainView = Me.DataView
        Me.DataGrid.Name = "DataGrid"
        Me.DataGrid.Size = New System.Drawing.Size(1000, 480)
        Me.DataGrid.TabIndex = 1
        Me.DataGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.DataView})
        '
        'DataView
        '
        Me.DataView.ColumnPanelRowHeight = 30
        Me.DataView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.Column14, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column8, Me.Column6})
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Expression = "[B3] = False"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        Me.DataView.FormatRules.Add(GridFormatRule1)
        Me.DataView.GridControl = Me.DataGrid
        Me.DataView.Name = "DataView"
        Me.DataView.OptionsBehavior.Editable = False
        Me.DataView.OptionsFind.AlwaysVisible = True
        Me.DataView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.DataView.OptionsSelection.EnableAppearanceHideSelection = False
        Me.DataView.OptionsSelection.MultiSelect = True
        Me.DataView.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.RowSelect
        Me.DataView.OptionsView.ShowGroupPanel = False
        Me.DataView.OptionsView.ShowViewCaption = True
        Me.DataView.RowHeight = 22
        Me.DataView.ViewCaption = "Şantiye Kontrolleri"
        Me.DataView.ViewCaptionHeight = 30
        '
        'Column14
        '
        Me.Column14.Caption = "ID"
        Me.Column14.FieldName = "ID"
        Me.Column14.Name = "Column14"
        Me.Column14.OptionsColumn.ShowInCustomizationForm = False
        '
        'Column1
        '
        Me.Column1.Caption = "TAR"
        Me.Column1.FieldName = "TAR"
        Me.Column1.Name = "Column1"
        Me.Column1.Visible = True
        Me.Column1.VisibleIndex = 0
        '
        'Column2
        '
        Me.Column2.Caption = "ŞANTİYE NO"
        Me.Column2.FieldName = "SANTIYEID"
        Me.Column2.Name = "Column2"
        Me.Column2.Visible = True
        Me.Column2.VisibleIndex = 1
        '
        'Column3
        '
        Me.Column3.Caption = "ŞANTİYE"
        Me.Column3.FieldName = "SANTIYE"
        Me.Column3.Name = "Column3"
        Me.Column3.Visible = True
        Me.Column3.VisibleIndex = 2
        '
        'Column4
        '
        Me.Column4.Caption = "KONTROL"
        Me.Column4.FieldName = "KONTROL"
        Me.Column4.Name = "Column4"
        Me.Column4.Visible = True
        Me.Column4.VisibleIndex = 3
        '
        'Column5
        '
        Me.Column5.Caption = "AÇIKLAMA"
        Me.Column5.FieldName = "ACIKLAMA"
        Me.Column5.Name = "Column5"
        Me.Column5.Visible = True
        Me.Column5.VisibleIndex = 4
        '
        'Column8
        '
        Me.Column8.Caption = "DURUM"
        Me.Column8.FieldName = "B3"
        Me.Column8.Name = "Column8"
        '
        'Column6
        '
        Me.Column6.Caption = "KULLANICI"
        Me.Column6.FieldName = "KULLANICI"
        Me.Column6.Name = "Column6"
        Me.Column6.Visible = True
        Me.Column6.VisibleIndex = 5
        '
        'GridContextMenu
        '
        Me.GridContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenSiteMenuItem, Me.OpenSiteItem, Me.MenuSeparator, Me.ColumnSettingsMenuItem, Me.TableSettingsMenuItem})
        Me.GridContextMenu.Name = "GridContextMenu"
        Me.GridContextMenu.Size = New System.Drawing.Size(200, 120)
        '
        'OpenSiteMenuItem
        '
        Me.OpenSiteMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.OpenSiteMenuItem.Name = "OpenSiteMenuItem"
        Me.OpenSiteMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.OpenSiteMenuItem.Text = "Şantiye Kontrol Aç"
        '
        'OpenSiteItem
        '
        Me.OpenSiteItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.OpenSiteItem.Name = "OpenSiteItem"
        Me.OpenSiteItem.Size = New System.Drawing.Size(199, 22)
        Me.OpenSiteItem.Text = "Şantiyeyi Aç"
        '
        'MenuSeparator
        '
        Me.MenuSeparator.Name = "MenuSeparator"
        Me.MenuSeparator.Size = New System.Drawing.Size(196, 6)
        '
        'ColumnSettingsMenuItem
        '
        Me.ColumnSettingsMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ColumnSettingsMenuItem.Name = "ColumnSettingsMenuItem"
        Me.ColumnSettingsMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.ColumnSettingsMenuItem.Text = "Sütun Özellikleri"
        '
        'TableSettingsMenuItem
        '
        Me.TableSettingsMenuItem.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.TableSettingsMenuItem.Name = "TableSettingsMenuItem"
        Me.TableSettingsMenuItem.Size = New System.Drawing.Size(199, 22)
        Me.TableSettingsMenuItem.Text = "Tablo Özellikleri"
        '
        'ReportForm3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 550)
        Me.Controls.Add(Me.DataGrid)
        Me.Controls.Add(Me.ReportGroup)
        Me.Name = "ReportForm3"
        Me.Text = "Şantiye Kontrolleri"
        CType(Me.ReportGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReportGroup.ResumeLayout(False)
        CType(Me.EndDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EndDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEdit.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StartDateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GridContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ReportGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PrintButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EndDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ListButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents InfoLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents StartDateEdit As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DataGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents DataView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Column14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Column6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents OpenSiteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenSiteItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ColumnSettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TableSettingsMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddControlButton As DevExpress.XtraEditors.SimpleButton
End Class
