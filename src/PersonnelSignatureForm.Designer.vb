<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class PersonnelSignatureForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PersonnelSignatureForm))
        Me.FilterGroup = New DevExpress.XtraEditors.GroupControl()
        Me.ShowNamesCheck = New DevExpress.XtraEditors.CheckEdit()
        Me.PrintButton = New DevExpress.XtraEditors.SimpleButton()
        Me.PersonnelLookup = New DevExpress.XtraEditors.SearchLookUpEdit()
        Me.PersonnelLookupView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.PeriodCombo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.PeriodLabel = New DevExpress.XtraEditors.LabelControl()
        Me.PersonnelLabel = New DevExpress.XtraEditors.LabelControl()
        Me.ActionGroup = New DevExpress.XtraEditors.GroupControl()
        Me.ReportGrid = New DevExpress.XtraGrid.GridControl()
        Me.ReportView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.FirstColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SecondColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ThirdColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FourthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.FifthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SixthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SeventhColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.EighthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.NinthColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PersonnelColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TaskColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SignatureColumn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RowContextMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenSiteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.NewWorkMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.NewControlMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.FilterGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FilterGroup.SuspendLayout()
        CType(Me.ShowNamesCheck.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonnelLookup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PersonnelLookupView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PeriodCombo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActionGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReportView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RowContextMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupControl1
        '
        Me.FilterGroup.Controls.Add(Me.ShowNamesCheck)
        Me.FilterGroup.Controls.Add(Me.PrintButton)
        Me.FilterGroup.Controls.Add(Me.PersonnelLookup)
        Me.FilterGroup.Controls.Add(Me.PeriodCombo)
        Me.FilterGroup.Controls.Add(Me.PeriodLabel)
        Me.FilterGroup.Controls.Add(Me.PersonnelLabel)
        Me.FilterGroup.Dock = System.Windows.Forms.DockStyle.Top
        Me.FilterGroup.Location = New System.Drawing.Point(0, 0)
        Me.FilterGroup.Name = "GroupControl1"
        Me.FilterGroup.ShowCaption = False
        Me.FilterGroup.Size = New System.Drawing.Size(1099, 53)
        Me.FilterGroup.TabIndex = 0
        Me.FilterGroup.Text = "GroupControl1"
        '
        'CheckPersonelIsımGoster
        '
        Me.ShowNamesCheck.EditValue = True
        Me.ShowNamesCheck.Location = New System.Drawing.Point(441, 25)
        Me.ShowNamesCheck.Name = "CheckPersonelIsımGoster"
        Me.ShowNamesCheck.Properties.Caption = "Personel İsmi Göster"
        Me.ShowNamesCheck.Size = New System.Drawing.Size(190, 20)
        Me.ShowNamesCheck.TabIndex = 2
        '
        'CmdYazdir
        '
        Me.PrintButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PrintButton.ImageOptions.Image = CType(resources.GetObject("CmdYazdir.ImageOptions.Image"), System.Drawing.Image)
        Me.PrintButton.Location = New System.Drawing.Point(985, 9)
        Me.PrintButton.Name = "CmdYazdir"
        Me.PrintButton.Size = New System.Drawing.Size(102, 36)
        Me.PrintButton.TabIndex = 3
        Me.PrintButton.Text = "Yazdır"
        '
        'TxtPersonel
        '
        Me.PersonnelLookup.EditValue = ""
        Me.PersonnelLookup.Location = New System.Drawing.Point(49, 24)
        Me.PersonnelLookup.Name = "TxtPersonel"
        Me.PersonnelLookup.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PersonnelLookup.Properties.NullText = "Personel seçiniz"
        Me.PersonnelLookup.Properties.View = Me.PersonnelLookupView
        Me.PersonnelLookup.Size = New System.Drawing.Size(155, 22)
        Me.PersonnelLookup.TabIndex = 0
        '
        'SearchLookUpEdit1View
        '
        Me.PersonnelLookupView.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.PersonnelLookupView.Name = "SearchLookUpEdit1View"
        Me.PersonnelLookupView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.PersonnelLookupView.OptionsSelection.InvertSelection = True
        Me.PersonnelLookupView.OptionsBehavior.Editable = False
        Me.PersonnelLookupView.OptionsView.ShowGroupPanel = False
        '
        'TxtDonem
        '
        Me.PeriodCombo.Location = New System.Drawing.Point(250, 24)
        Me.PeriodCombo.Name = "TxtDonem"
        Me.PeriodCombo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.PeriodCombo.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.PeriodCombo.Size = New System.Drawing.Size(185, 22)
        Me.PeriodCombo.TabIndex = 1
        '
        'LabelControl2
        '
        Me.PeriodLabel.Location = New System.Drawing.Point(210, 27)
        Me.PeriodLabel.Name = "LabelControl2"
        Me.PeriodLabel.Size = New System.Drawing.Size(34, 17)
        Me.PeriodLabel.TabIndex = 4
        Me.PeriodLabel.Text = "Dönem"
        '
        'LabelControl1
        '
        Me.PersonnelLabel.Location = New System.Drawing.Point(5, 27)
        Me.PersonnelLabel.Name = "LabelControl1"
        Me.PersonnelLabel.Size = New System.Drawing.Size(38, 17)
        Me.PersonnelLabel.TabIndex = 5
        Me.PersonnelLabel.Text = "Personel"
        '
        'GroupControl2
        '
        Me.ActionGroup.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ActionGroup.Location = New System.Drawing.Point(0, 503)
        Me.ActionGroup.Name = "GroupControl2"
        Me.ActionGroup.ShowCaption = False
        Me.ActionGroup.Size = New System.Drawing.Size(1099, 54)
        Me.ActionGroup.TabIndex = 2
        Me.ActionGroup.Text = "GroupControl2"
        '
        'GridControl1
        '
        Me.ReportGrid.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ReportGrid.Location = New System.Drawing.Point(0, 53)
        Me.ReportGrid.MainView = Me.ReportView
        Me.ReportGrid.Name = "GridControl1"
        Me.ReportGrid.Size = New System.Drawing.Size(1099, 450)
        Me.ReportGrid.TabIndex = 1
        Me.ReportGrid.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ReportView})
        '
        'GridView1
        '
        Me.ReportView.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.ReportView.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.ReportView.Appearance.Row.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ReportView.Appearance.Row.Options.UseFont = True
        Me.ReportView.ColumnPanelRowHeight = 40
        Me.ReportView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.FirstColumn, Me.SecondColumn, Me.ThirdColumn, Me.FourthColumn, Me.FifthColumn, Me.SixthColumn, Me.SeventhColumn, Me.EighthColumn, Me.NinthColumn, Me.PersonnelColumn, Me.TaskColumn, Me.SignatureColumn})
        Me.ReportView.GridControl = Me.ReportGrid
        Me.ReportView.Name = "GridView1"
        Me.ReportView.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ReportView.OptionsSelection.InvertSelection = True
        Me.ReportView.OptionsView.AllowCellMerge = True
        Me.ReportView.OptionsView.ShowFooter = True
        Me.ReportView.OptionsView.ShowGroupPanel = False
        Me.ReportView.OptionsView.ShowViewCaption = True
        Me.ReportView.ViewCaption = "Bilgi Giriş Değişiklik Raporu"
        Me.ReportView.ViewCaptionHeight = 30
        '
        'GridColumn1
        '
        Me.FirstColumn.Caption = "No"
        Me.FirstColumn.FieldName = "ID"
        Me.FirstColumn.Name = "GridColumn1"
        Me.FirstColumn.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.FirstColumn.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "ID", "{0} kayıt")})
        Me.FirstColumn.Visible = True
        Me.FirstColumn.VisibleIndex = 0
        Me.FirstColumn.Width = 60
        '
        'GridColumn2
        '
        Me.SecondColumn.Caption = "Tarih"
        Me.SecondColumn.FieldName = "TARIH"
        Me.SecondColumn.Name = "GridColumn2"
        Me.SecondColumn.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.SecondColumn.Visible = True
        Me.SecondColumn.VisibleIndex = 1
        Me.SecondColumn.Width = 90
        '
        'GridColumn3
        '
        Me.ThirdColumn.Caption = "Şantiye"
        Me.ThirdColumn.FieldName = "SANTIYE"
        Me.ThirdColumn.Name = "GridColumn3"
        Me.ThirdColumn.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.ThirdColumn.Visible = True
        Me.ThirdColumn.VisibleIndex = 2
        Me.ThirdColumn.Width = 120
        '
        'GridColumn4
        '
        Me.FourthColumn.Caption = "İşlem"
        Me.FourthColumn.FieldName = "ISLEM"
        Me.FourthColumn.Name = "GridColumn4"
        Me.FourthColumn.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.FourthColumn.Visible = True
        Me.FourthColumn.VisibleIndex = 3
        Me.FourthColumn.Width = 110
        '
        'GridColumn5
        '
        Me.FifthColumn.Caption = "Açıklama"
        Me.FifthColumn.FieldName = "ACIKLAMA"
        Me.FifthColumn.Name = "GridColumn5"
        Me.FifthColumn.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.FifthColumn.Visible = True
        Me.FifthColumn.VisibleIndex = 4
        Me.FifthColumn.Width = 200
        '
        'GridColumn6
        '
        Me.SixthColumn.Caption = "Eski Değer"
        Me.SixthColumn.FieldName = "ESKI_DEGER"
        Me.SixthColumn.Name = "GridColumn6"
        Me.SixthColumn.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.SixthColumn.Visible = True
        Me.SixthColumn.VisibleIndex = 5
        Me.SixthColumn.Width = 120
        '
        'GridColumn7
        '
        Me.SeventhColumn.Caption = "Yeni Değer"
        Me.SeventhColumn.FieldName = "YENI_DEGER"
        Me.SeventhColumn.Name = "GridColumn7"
        Me.SeventhColumn.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.SeventhColumn.Visible = True
        Me.SeventhColumn.VisibleIndex = 6
        Me.SeventhColumn.Width = 120
        '
        'GridColumn8
        '
        Me.EighthColumn.Caption = "KULLANICI"
        Me.EighthColumn.FieldName = "KULLANICI"
        Me.EighthColumn.Name = "GridColumn8"
        Me.EighthColumn.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.EighthColumn.Visible = True
        Me.EighthColumn.VisibleIndex = 7
        Me.EighthColumn.Width = 100
        '
        'GridColumn9
        '
        Me.NinthColumn.Caption = "Kayıt Zamanı"
        Me.NinthColumn.FieldName = "KAYIT_ZAMANI"
        Me.NinthColumn.Name = "GridColumn9"
        Me.NinthColumn.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.NinthColumn.Visible = True
        Me.NinthColumn.VisibleIndex = 8
        Me.NinthColumn.Width = 120
        '
        'GridColumnPersonel
        '
        Me.PersonnelColumn.Caption = "Personel"
        Me.PersonnelColumn.FieldName = "ISIM"
        Me.PersonnelColumn.Name = "GridColumnPersonel"
        Me.PersonnelColumn.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.PersonnelColumn.Visible = True
        Me.PersonnelColumn.VisibleIndex = 9
        Me.PersonnelColumn.Width = 140
        '
        'GridColumnGorev
        '
        Me.TaskColumn.Caption = "Görev"
        Me.TaskColumn.FieldName = "GOREV"
        Me.TaskColumn.Name = "GridColumnGorev"
        Me.TaskColumn.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.TaskColumn.Visible = True
        Me.TaskColumn.VisibleIndex = 10
        Me.TaskColumn.Width = 110
        '
        'GridColumnImza
        '
        Me.SignatureColumn.Caption = "İmza"
        Me.SignatureColumn.FieldName = "ONAYLAYAN"
        Me.SignatureColumn.Name = "GridColumnImza"
        Me.SignatureColumn.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        Me.SignatureColumn.Visible = True
        Me.SignatureColumn.VisibleIndex = 11
        Me.SignatureColumn.Width = 110
        '
        'ContextMenuStrip1
        '
        Me.RowContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenSiteMenuItem, Me.MenuSeparator, Me.NewWorkMenuItem, Me.NewControlMenuItem})
        Me.RowContextMenu.Name = "ContextMenuStrip1"
        Me.RowContextMenu.Size = New System.Drawing.Size(141, 76)
        '
        'ŞantiyeyiAçToolStripMenuItem
        '
        Me.OpenSiteMenuItem.Name = "ŞantiyeyiAçToolStripMenuItem"
        Me.OpenSiteMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.OpenSiteMenuItem.Text = "Şantiyeyi Aç"
        '
        'ToolStripMenuItem1
        '
        Me.MenuSeparator.Name = "ToolStripMenuItem1"
        Me.MenuSeparator.Size = New System.Drawing.Size(137, 6)
        '
        'mnyeniimalat
        '
        Me.NewWorkMenuItem.Name = "mnyeniimalat"
        Me.NewWorkMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.NewWorkMenuItem.Text = "Kapama Yap"
        '
        'mnyenikontrol
        '
        Me.NewControlMenuItem.Name = "mnyenikontrol"
        Me.NewControlMenuItem.Size = New System.Drawing.Size(140, 22)
        Me.NewControlMenuItem.Text = "Kontrol Yap"
        '
        'BilgiGirisDegisiklikRaporu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1099, 557)
        Me.Controls.Add(Me.ReportGrid)
        Me.Controls.Add(Me.ActionGroup)
        Me.Controls.Add(Me.FilterGroup)
        Me.Name = "BilgiGirisDegisiklikRaporu"
        Me.Text = "Bilgi Giriş Değişiklik Raporu"
        CType(Me.FilterGroup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FilterGroup.ResumeLayout(False)
        Me.FilterGroup.PerformLayout()
        CType(Me.ShowNamesCheck.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonnelLookup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PersonnelLookupView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PeriodCombo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActionGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReportView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RowContextMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents FilterGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PeriodLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PersonnelLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PeriodCombo As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents PersonnelLookup As DevExpress.XtraEditors.SearchLookUpEdit
    Friend WithEvents PersonnelLookupView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ActionGroup As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PrintButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ReportGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents ReportView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ShowNamesCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SeventhColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents EighthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents NinthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PersonnelColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents TaskColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SignatureColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RowContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents NewWorkMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NewControlMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenSiteMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuSeparator As System.Windows.Forms.ToolStripSeparator
End Class
