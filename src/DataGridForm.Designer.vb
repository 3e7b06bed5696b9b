Partial Public NotInheritable Class DataGridForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim GridLevelNode1 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridFormatRule1 As DevExpress.XtraGrid.GridFormatRule = New DevExpress.XtraGrid.GridFormatRule()
        Dim FormatConditionRuleExpression1 As DevExpress.XtraEditors.FormatConditionRuleExpression = New DevExpress.XtraEditors.FormatConditionRuleExpression()
        Dim GridLevelNode2 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim GridLevelNode3 As DevExpress.XtraGrid.GridLevelNode = New DevExpress.XtraGrid.GridLevelNode()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DataGridForm))
        Me.GridView_Kontrol = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn_Kontrol_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_Kodu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_Kontrol_Yetkili = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_Kontrol_Tarih = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit_Kontrol_TarihSaat = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn_Kontrol_Saat = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit_Kontrol_Saat = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridControl_Kontrol = New DevExpress.XtraGrid.GridControl()
        Me.GridView_Kontrol_TakipEdilen = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_Ikon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemPictureEdit_Kontrol_ImageEdit = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
        Me.GridColumn_Kontrol_Kodu = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_Kontrol_UyeAdiSoyadi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_Kontrol_Kontrolor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_RaporAdi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_Aciklama = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_RaporTarihi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemTextEdit_Tarih = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.GridColumn_GecerlilikBaslangici = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_SonKontrolTarihi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_GecerlilikBitisi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_Durum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_Kontrol_Saati = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_UyeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_RaporID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_Not = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridView_Detay = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridControl_Plaka = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridView_Arama = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn_Arama_Etiket_No = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_Arama_Plaka = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_Arama_Cerceve_No = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_Arama_Motor_No = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_Arama_Abone_No = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn_Arama_EtiketBasimTarihi = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SimpleButton_Query = New DevExpress.XtraEditors.SimpleButton()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ToolStripMenuItem_Detay = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_Fark = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Excel = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_Pdf = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem_Yazdir = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem_Kapat = New System.Windows.Forms.ToolStripMenuItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me._components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.SimpleButton_Watch = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton_Yenile = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl_Main = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl_Kontrol_Main = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.SimpleButton_Yetkili = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton_Fark = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridView_Kontrol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit_Kontrol_TarihSaat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit_Kontrol_Saat, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl_Kontrol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_Kontrol_TakipEdilen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemPictureEdit_Kontrol_ImageEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemTextEdit_Tarih, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_Detay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl_Plaka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView_Arama, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.GroupControl_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl_Main.SuspendLayout()
        CType(Me.GridControl_Kontrol_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridView_Kontrol
        '
        Me.GridView_Kontrol.ColumnPanelRowHeight = 40
        Me.GridView_Kontrol.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn_Kontrol_ID, Me.GridColumn_Kodu, Me.GridColumn3, Me.GridColumn4, Me.GridColumn_Kontrol_Yetkili, Me.GridColumn_Kontrol_Tarih, Me.GridColumn_Kontrol_Saat})
        Me.GridView_Kontrol.GridControl = Me.GridControl_Kontrol
        Me.GridView_Kontrol.Name = "GridView_Kontrol"
        Me.GridView_Kontrol.OptionsFind.AlwaysVisible = True
        Me.GridView_Kontrol.OptionsLayout.LayoutVersion = "1"
        Me.GridView_Kontrol.OptionsView.ColumnAutoWidth = False
        Me.GridView_Kontrol.OptionsView.ShowFilterPanelMode = DevExpress.XtraGrid.Views.Base.ShowFilterPanelMode.Never
        Me.GridView_Kontrol.OptionsView.ShowFooter = True
        Me.GridView_Kontrol.OptionsView.ShowGroupPanel = False
        Me.GridView_Kontrol.OptionsView.ShowIndicator = False
        Me.GridView_Kontrol.RowHeight = 25
        Me.GridView_Kontrol.ViewCaption = "Kontrol Detayları"
        Me.GridView_Kontrol.ViewCaptionHeight = 20
        '
        'GridColumn_Kontrol_ID
        '
        Me.GridColumn_Kontrol_ID.Caption = "ID"
        Me.GridColumn_Kontrol_ID.FieldName = "ID"
        Me.GridColumn_Kontrol_ID.Name = "GridColumn_Kontrol_ID"
        Me.GridColumn_Kontrol_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn_Kodu
        '
        Me.GridColumn_Kodu.Caption = "Kodu"
        Me.GridColumn_Kodu.FieldName = "Kodu"
        Me.GridColumn_Kodu.Name = "GridColumn_Kodu"
        Me.GridColumn_Kodu.OptionsColumn.AllowEdit = False
        Me.GridColumn_Kodu.Visible = True
        Me.GridColumn_Kodu.VisibleIndex = 0
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "KontrolEdilen ÜyeAdiSoyadi"
        Me.GridColumn3.FieldName = "UyeAdiSoyadi"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.OptionsColumn.AllowEdit = False
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Kontrol Yetkili"
        Me.GridColumn4.FieldName = "Kontrolor"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.OptionsColumn.AllowEdit = False
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 2
        '
        'GridColumn_Kontrol_Yetkili
        '
        Me.GridColumn_Kontrol_Yetkili.Caption = "Kontrol Edilen"
        Me.GridColumn_Kontrol_Yetkili.FieldName = "KontrolEdilen"
        Me.GridColumn_Kontrol_Yetkili.Name = "GridColumn_Kontrol_Yetkili"
        Me.GridColumn_Kontrol_Yetkili.Visible = True
        Me.GridColumn_Kontrol_Yetkili.VisibleIndex = 3
        '
        'GridColumn_Kontrol_Tarih
        '
        Me.GridColumn_Kontrol_Tarih.Caption = "Tarih"
        Me.GridColumn_Kontrol_Tarih.ColumnEdit = Me.RepositoryItemTextEdit_Kontrol_TarihSaat
        Me.GridColumn_Kontrol_Tarih.FieldName = "Tarih"
        Me.GridColumn_Kontrol_Tarih.Name = "GridColumn_Kontrol_Tarih"
        Me.GridColumn_Kontrol_Tarih.Visible = True
        Me.GridColumn_Kontrol_Tarih.VisibleIndex = 4
        '
        'RepositoryItemTextEdit_Kontrol_TarihSaat
        '
        Me.RepositoryItemTextEdit_Kontrol_TarihSaat.AutoHeight = False
        Me.RepositoryItemTextEdit_Kontrol_TarihSaat.Mask.EditMask = "g"
        Me.RepositoryItemTextEdit_Kontrol_TarihSaat.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.RepositoryItemTextEdit_Kontrol_TarihSaat.Name = "RepositoryItemTextEdit_Kontrol_TarihSaat"
        '
        'GridColumn_Kontrol_Saat
        '
        Me.GridColumn_Kontrol_Saat.Caption = "Saat"
        Me.GridColumn_Kontrol_Saat.ColumnEdit = Me.RepositoryItemTextEdit_Kontrol_Saat
        Me.GridColumn_Kontrol_Saat.FieldName = "Saat"
        Me.GridColumn_Kontrol_Saat.Name = "GridColumn_Kontrol_Saat"
        Me.GridColumn_Kontrol_Saat.Visible = True
        Me.GridColumn_Kontrol_Saat.VisibleIndex = 5
        '
        'RepositoryItemTextEdit_Kontrol_Saat
        '
        Me.RepositoryItemTextEdit_Kontrol_Saat.AutoHeight = False
        Me.RepositoryItemTextEdit_Kontrol_Saat.Mask.EditMask = "t"
        Me.RepositoryItemTextEdit_Kontrol_Saat.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.RepositoryItemTextEdit_Kontrol_Saat.Name = "RepositoryItemTextEdit_Kontrol_Saat"
        '
        'GridControl_Kontrol
        '
        Me.GridControl_Kontrol.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GridLevelNode1.LevelTemplate = Me.GridView_Kontrol
        GridLevelNode1.RelationName = "Detay"
        Me.GridControl_Kontrol.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode1})
        Me.GridControl_Kontrol.Location = New System.Drawing.Point(0, 250)
        Me.GridControl_Kontrol.MainView = Me.GridView_Kontrol_TakipEdilen
        Me.GridControl_Kontrol.Name = "GridControl_Kontrol"
        Me.GridControl_Kontrol.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit_Kontrol_ImageEdit, Me.RepositoryItemTextEdit_Kontrol_TarihSaat, Me.RepositoryItemTextEdit_Kontrol_Saat, Me.RepositoryItemTextEdit_Tarih})
        Me.GridControl_Kontrol.Size = New System.Drawing.Size(1100, 467)
        Me.GridControl_Kontrol.TabIndex = 3
        Me.GridControl_Kontrol.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView_Kontrol_TakipEdilen, Me.GridView_Kontrol})
        '
        'GridView_Kontrol_TakipEdilen
        '
        Me.GridView_Kontrol_TakipEdilen.Appearance.Empty.BackColor = System.Drawing.Color.Transparent
        Me.GridView_Kontrol_TakipEdilen.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView_Kontrol_TakipEdilen.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView_Kontrol_TakipEdilen.Appearance.Row.Options.UseTextOptions = True
        Me.GridView_Kontrol_TakipEdilen.Appearance.Row.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView_Kontrol_TakipEdilen.ColumnPanelRowHeight = 40
        Me.GridView_Kontrol_TakipEdilen.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn_ID, Me.GridColumn_Ikon, Me.GridColumn_Kontrol_Kodu, Me.GridColumn_Kontrol_UyeAdiSoyadi, Me.GridColumn_Kontrol_Kontrolor, Me.GridColumn_RaporAdi, Me.GridColumn_Aciklama, Me.GridColumn_RaporTarihi, Me.GridColumn_GecerlilikBaslangici, Me.GridColumn_SonKontrolTarihi, Me.GridColumn_GecerlilikBitisi, Me.GridColumn_Durum, Me.GridColumn_Kontrol_Saati, Me.GridColumn_UyeID, Me.GridColumn_RaporID, Me.GridColumn_Not})
        GridFormatRule1.Column = Me.GridColumn_GecerlilikBitisi
        GridFormatRule1.Name = "Format0"
        FormatConditionRuleExpression1.Appearance.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        FormatConditionRuleExpression1.Appearance.Options.UseBackColor = True
        FormatConditionRuleExpression1.Expression = "[GridColumn_GecerlilikBitisi] < Today()"
        GridFormatRule1.Rule = FormatConditionRuleExpression1
        Me.GridView_Kontrol_TakipEdilen.FormatRules.Add(GridFormatRule1)
        Me.GridView_Kontrol_TakipEdilen.GridControl = Me.GridControl_Kontrol
        Me.GridView_Kontrol_TakipEdilen.GroupCount = 1
        Me.GridView_Kontrol_TakipEdilen.Name = "GridView_Kontrol_TakipEdilen"
        Me.GridView_Kontrol_TakipEdilen.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView_Kontrol_TakipEdilen.OptionsSelection.MultiSelect = True
        Me.GridView_Kontrol_TakipEdilen.OptionsSelection.UseIndicatorForSelection = False
        Me.GridView_Kontrol_TakipEdilen.OptionsView.ShowGroupPanel = False
        Me.GridView_Kontrol_TakipEdilen.OptionsView.ShowIndicator = False
        Me.GridView_Kontrol_TakipEdilen.RowHeight = 25
        Me.GridView_Kontrol_TakipEdilen.ViewCaption = "Rapor Kontrol Ekranı"
        Me.GridView_Kontrol_TakipEdilen.ViewCaptionHeight = 20
        '
        'GridColumn_ID
        '
        Me.GridColumn_ID.Caption = "ID"
        Me.GridColumn_ID.FieldName = "ID"
        Me.GridColumn_ID.Name = "GridColumn_ID"
        Me.GridColumn_ID.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn_Ikon
        '
        Me.GridColumn_Ikon.Caption = "İkon"
        Me.GridColumn_Ikon.ColumnEdit = Me.RepositoryItemPictureEdit_Kontrol_ImageEdit
        Me.GridColumn_Ikon.FieldName = "Ikon"
        Me.GridColumn_Ikon.Name = "GridColumn_Ikon"
        Me.GridColumn_Ikon.Visible = True
        Me.GridColumn_Ikon.VisibleIndex = 0
        '
        'RepositoryItemPictureEdit_Kontrol_ImageEdit
        '
        Me.RepositoryItemPictureEdit_Kontrol_ImageEdit.Name = "RepositoryItemPictureEdit_Kontrol_ImageEdit"
        Me.RepositoryItemPictureEdit_Kontrol_ImageEdit.NullText = " "
        Me.RepositoryItemPictureEdit_Kontrol_ImageEdit.ShowMenu = False
        Me.RepositoryItemPictureEdit_Kontrol_ImageEdit.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        '
        'GridColumn_Kontrol_Kodu
        '
        Me.GridColumn_Kontrol_Kodu.Caption = "Kodu"
        Me.GridColumn_Kontrol_Kodu.FieldName = "Kodu"
        Me.GridColumn_Kontrol_Kodu.Name = "GridColumn_Kontrol_Kodu"
        Me.GridColumn_Kontrol_Kodu.Visible = True
        Me.GridColumn_Kontrol_Kodu.VisibleIndex = 1
        '
        'GridColumn_Kontrol_UyeAdiSoyadi
        '
        Me.GridColumn_Kontrol_UyeAdiSoyadi.Caption = "KontrolEdilen ÜyeAdiSoyadi"
        Me.GridColumn_Kontrol_UyeAdiSoyadi.FieldName = "UyeAdiSoyadi"
        Me.GridColumn_Kontrol_UyeAdiSoyadi.Name = "GridColumn_Kontrol_UyeAdiSoyadi"
        '
        'GridColumn_Kontrol_Kontrolor
        '
        Me.GridColumn_Kontrol_Kontrolor.Caption = "Kontrol Yetkili"
        Me.GridColumn_Kontrol_Kontrolor.FieldName = "KontrolorAdi"
        Me.GridColumn_Kontrol_Kontrolor.Name = "GridColumn_Kontrol_Kontrolor"
        Me.GridColumn_Kontrol_Kontrolor.Visible = True
        Me.GridColumn_Kontrol_Kontrolor.VisibleIndex = 2
        '
        'GridColumn_RaporAdi
        '
        Me.GridColumn_RaporAdi.Caption = "Rapor Adı"
        Me.GridColumn_RaporAdi.FieldName = "RaporAdi"
        Me.GridColumn_RaporAdi.Name = "GridColumn_RaporAdi"
        Me.GridColumn_RaporAdi.Visible = True
        Me.GridColumn_RaporAdi.VisibleIndex = 3
        '
        'GridColumn_Aciklama
        '
        Me.GridColumn_Aciklama.Caption = "Aciklama"
        Me.GridColumn_Aciklama.FieldName = "Aciklama"
        Me.GridColumn_Aciklama.Name = "GridColumn_Aciklama"
        Me.GridColumn_Aciklama.Visible = True
        Me.GridColumn_Aciklama.VisibleIndex = 4
        '
        'GridColumn_RaporTarihi
        '
        Me.GridColumn_RaporTarihi.Caption = "Rapor Tarihi"
        Me.GridColumn_RaporTarihi.ColumnEdit = Me.RepositoryItemTextEdit_Tarih
        Me.GridColumn_RaporTarihi.DisplayFormat.FormatString = "d"
        Me.GridColumn_RaporTarihi.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn_RaporTarihi.FieldName = "RaporTarihi"
        Me.GridColumn_RaporTarihi.Name = "GridColumn_RaporTarihi"
        Me.GridColumn_RaporTarihi.Visible = True
        Me.GridColumn_RaporTarihi.VisibleIndex = 5
        '
        'RepositoryItemTextEdit_Tarih
        '
        Me.RepositoryItemTextEdit_Tarih.AutoHeight = False
        Me.RepositoryItemTextEdit_Tarih.Mask.EditMask = "d"
        Me.RepositoryItemTextEdit_Tarih.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.DateTime
        Me.RepositoryItemTextEdit_Tarih.Name = "RepositoryItemTextEdit_Tarih"
        '
        'GridColumn_GecerlilikBaslangici
        '
        Me.GridColumn_GecerlilikBaslangici.Caption = "GecerlilikBaslangici"
        Me.GridColumn_GecerlilikBaslangici.FieldName = "GecerlilikBaslangici"
        Me.GridColumn_GecerlilikBaslangici.Name = "GridColumn_GecerlilikBaslangici"
        Me.GridColumn_GecerlilikBaslangici.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn_SonKontrolTarihi
        '
        Me.GridColumn_SonKontrolTarihi.Caption = "Son Kontrol Tarihi"
        Me.GridColumn_SonKontrolTarihi.ColumnEdit = Me.RepositoryItemTextEdit_Tarih
        Me.GridColumn_SonKontrolTarihi.DisplayFormat.FormatString = "d"
        Me.GridColumn_SonKontrolTarihi.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn_SonKontrolTarihi.FieldName = "GridColumn_SonKontrolTarihi"
        Me.GridColumn_SonKontrolTarihi.Name = "GridColumn_SonKontrolTarihi"
        Me.GridColumn_SonKontrolTarihi.UnboundExpression = "AddYears([RaporTarihi], 1)"
        Me.GridColumn_SonKontrolTarihi.UnboundType = DevExpress.Data.UnboundColumnType.DateTime
        Me.GridColumn_SonKontrolTarihi.Visible = True
        Me.GridColumn_SonKontrolTarihi.VisibleIndex = 6
        '
        'GridColumn_GecerlilikBitisi
        '
        Me.GridColumn_GecerlilikBitisi.Caption = "Geçerlilik Bitişi"
        Me.GridColumn_GecerlilikBitisi.ColumnEdit = Me.RepositoryItemTextEdit_Tarih
        Me.GridColumn_GecerlilikBitisi.DisplayFormat.FormatString = "d"
        Me.GridColumn_GecerlilikBitisi.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.GridColumn_GecerlilikBitisi.FieldName = "GridColumn_GecerlilikBitisi"
        Me.GridColumn_GecerlilikBitisi.Name = "GridColumn_GecerlilikBitisi"
        Me.GridColumn_GecerlilikBitisi.UnboundExpression = "AddYears([GecerlilikBaslangici], 1)"
        Me.GridColumn_GecerlilikBitisi.UnboundType = DevExpress.Data.UnboundColumnType.DateTime
        Me.GridColumn_GecerlilikBitisi.Visible = True
        Me.GridColumn_GecerlilikBitisi.VisibleIndex = 7
        '
        'GridColumn_Durum
        '
        Me.GridColumn_Durum.Caption = "Durum"
        Me.GridColumn_Durum.FieldName = "Durum"
        Me.GridColumn_Durum.Name = "GridColumn_Durum"
        Me.GridColumn_Durum.Visible = True
        Me.GridColumn_Durum.VisibleIndex = 8
        '
        'GridColumn_Kontrol_Saati
        '
        Me.GridColumn_Kontrol_Saati.Caption = "Saat"
        Me.GridColumn_Kontrol_Saati.ColumnEdit = Me.RepositoryItemTextEdit_Kontrol_Saat
        Me.GridColumn_Kontrol_Saati.FieldName = "KontrolSaati"
        Me.GridColumn_Kontrol_Saati.Name = "GridColumn_Kontrol_Saati"
        Me.GridColumn_Kontrol_Saati.Visible = True
        Me.GridColumn_Kontrol_Saati.VisibleIndex = 9
        '
        'GridColumn_UyeID
        '
        Me.GridColumn_UyeID.Caption = "UyeID"
        Me.GridColumn_UyeID.FieldName = "UyeID"
        Me.GridColumn_UyeID.Name = "GridColumn_UyeID"
        Me.GridColumn_UyeID.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn_RaporID
        '
        Me.GridColumn_RaporID.Caption = "RaporID"
        Me.GridColumn_RaporID.FieldName = "RaporID"
        Me.GridColumn_RaporID.Name = "GridColumn_RaporID"
        Me.GridColumn_RaporID.OptionsColumn.ShowInCustomizationForm = False
        '
        'GridColumn_Not
        '
        Me.GridColumn_Not.Caption = "NOT"
        Me.GridColumn_Not.FieldName = "Not"
        Me.GridColumn_Not.Name = "GridColumn_Not"
        Me.GridColumn_Not.Visible = True
        Me.GridColumn_Not.VisibleIndex = 10
        '
        'GridView_Detay
        '
        Me.GridView_Detay.GridControl = Me.GridControl_Plaka
        Me.GridView_Detay.Name = "GridView_Detay"
        Me.GridView_Detay.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView_Detay.OptionsBehavior.Editable = False
        Me.GridView_Detay.OptionsView.ShowFooter = True
        Me.GridView_Detay.OptionsView.ShowGroupPanel = False
        '
        'GridControl_Plaka
        '
        Me.GridControl_Plaka.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        GridLevelNode2.LevelTemplate = Me.GridView_Detay
        GridLevelNode2.RelationName = "Detay"
        GridLevelNode3.LevelTemplate = Me.GridView1
        GridLevelNode3.RelationName = "Etiketler"
        Me.GridControl_Plaka.LevelTree.Nodes.AddRange(New DevExpress.XtraGrid.GridLevelNode() {GridLevelNode2, GridLevelNode3})
        Me.GridControl_Plaka.Location = New System.Drawing.Point(3, 3)
        Me.GridControl_Plaka.MainView = Me.GridView_Arama
        Me.GridControl_Plaka.Name = "GridControl_Plaka"
        Me.GridControl_Plaka.Size = New System.Drawing.Size(1571, 216)
        Me.GridControl_Plaka.TabIndex = 0
        Me.GridControl_Plaka.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1, Me.GridView_Arama, Me.GridView_Detay})
        '
        'GridView1
        '
        Me.GridView1.GridControl = Me.GridControl_Plaka
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsView.ShowFooter = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'GridView_Arama
        '
        Me.GridView_Arama.Appearance.Empty.BackColor = System.Drawing.Color.Transparent
        Me.GridView_Arama.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.GridView_Arama.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView_Arama.Appearance.Row.Options.UseTextOptions = True
        Me.GridView_Arama.Appearance.Row.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.GridView_Arama.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn_Arama_Etiket_No, Me.GridColumn_Arama_Plaka, Me.GridColumn_Arama_Cerceve_No, Me.GridColumn_Arama_Motor_No, Me.GridColumn_Arama_Abone_No, Me.GridColumn_Arama_EtiketBasimTarihi})
        Me.GridView_Arama.GridControl = Me.GridControl_Plaka
        Me.GridView_Arama.GroupCount = 2
        Me.GridView_Arama.Name = "GridView_Arama"
        Me.GridView_Arama.OptionsBehavior.Editable = False
        Me.GridView_Arama.OptionsSelection.MultiSelect = True
        Me.GridView_Arama.OptionsView.ShowFooter = True
        Me.GridView_Arama.OptionsView.ShowGroupPanel = False
        Me.GridView_Arama.RowHeight = 25
        Me.GridView_Arama.ViewCaptionHeight = 20
        '
        'GridColumn_Arama_Etiket_No
        '
        Me.GridColumn_Arama_Etiket_No.Caption = "Etiket NO"
        Me.GridColumn_Arama_Etiket_No.FieldName = "Etiket_No"
        Me.GridColumn_Arama_Etiket_No.Name = "GridColumn_Arama_Etiket_No"
        Me.GridColumn_Arama_Etiket_No.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "Etiket_No", "{0}")})
        Me.GridColumn_Arama_Etiket_No.Visible = True
        Me.GridColumn_Arama_Etiket_No.VisibleIndex = 0
        '
        'GridColumn_Arama_Plaka
        '
        Me.GridColumn_Arama_Plaka.Caption = "Plaka"
        Me.GridColumn_Arama_Plaka.FieldName = "Plaka"
        Me.GridColumn_Arama_Plaka.Name = "GridColumn_Arama_Plaka"
        Me.GridColumn_Arama_Plaka.Visible = True
        Me.GridColumn_Arama_Plaka.VisibleIndex = 1
        '
        'GridColumn_Arama_Cerceve_No
        '
        Me.GridColumn_Arama_Cerceve_No.Caption = "Çerçeve No"
        Me.GridColumn_Arama_Cerceve_No.FieldName = "CerceveNo"
        Me.GridColumn_Arama_Cerceve_No.Name = "GridColumn_Arama_Cerceve_No"
        Me.GridColumn_Arama_Cerceve_No.Visible = True
        Me.GridColumn_Arama_Cerceve_No.VisibleIndex = 2
        '
        'GridColumn_Arama_Motor_No
        '
        Me.GridColumn_Arama_Motor_No.Caption = "Motor No"
        Me.GridColumn_Arama_Motor_No.FieldName = "MotorNo"
        Me.GridColumn_Arama_Motor_No.Name = "GridColumn_Arama_Motor_No"
        Me.GridColumn_Arama_Motor_No.Visible = True
        Me.GridColumn_Arama_Motor_No.VisibleIndex = 3
        '
        'GridColumn_Arama_Abone_No
        '
        Me.GridColumn_Arama_Abone_No.Caption = "Abone NO"
        Me.GridColumn_Arama_Abone_No.FieldName = "AboneNo"
        Me.GridColumn_Arama_Abone_No.Name = "GridColumn_Arama_Abone_No"
        Me.GridColumn_Arama_Abone_No.Visible = True
        Me.GridColumn_Arama_Abone_No.VisibleIndex = 4
        '
        'GridColumn_Arama_EtiketBasimTarihi
        '
        Me.GridColumn_Arama_EtiketBasimTarihi.Caption = "Etiket Baskı Tarihi"
        Me.GridColumn_Arama_EtiketBasimTarihi.FieldName = "EtiketBasimTarihi"
        Me.GridColumn_Arama_EtiketBasimTarihi.Name = "GridColumn_Arama_EtiketBasimTarihi"
        Me.GridColumn_Arama_EtiketBasimTarihi.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Max, "EtiketBasimTarihi", "{0:d}")})
        Me.GridColumn_Arama_EtiketBasimTarihi.Visible = True
        Me.GridColumn_Arama_EtiketBasimTarihi.VisibleIndex = 5
        '
        'SimpleButton_Query
        '
        Me.SimpleButton_Query.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton_Query.ImageOptions.Image = CType(resources.GetObject("SimpleButton_Query.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton_Query.Location = New System.Drawing.Point(111, 25)
        Me.SimpleButton_Query.Name = "SimpleButton_Query"
        Me.SimpleButton_Query.Size = New System.Drawing.Size(100, 40)
        Me.SimpleButton_Query.TabIndex = 4
        Me.SimpleButton_Query.Text = "Sorgula"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_Detay, Me.ToolStripSeparator1, Me.ToolStripMenuItem_Fark, Me.ToolStripSeparator3, Me.ToolStripMenuItem_Yazdir, Me.ToolStripMenuItem_Kapat})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(231, 126)
        '
        'ToolStripMenuItem_Detay
        '
        Me.ToolStripMenuItem_Detay.Name = "ToolStripMenuItem_Detay"
        Me.ToolStripMenuItem_Detay.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem_Detay.Text = "Detayları Göster"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(227, 6)
        '
        'ToolStripMenuItem_Fark
        '
        Me.ToolStripMenuItem_Fark.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem_Excel, Me.ToolStripSeparator2, Me.ToolStripMenuItem_Pdf})
        Me.ToolStripMenuItem_Fark.Name = "ToolStripMenuItem_Fark"
        Me.ToolStripMenuItem_Fark.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem_Fark.Text = "Fark Edilen Rapor Kayıtları"
        '
        'ToolStripMenuItem_Excel
        '
        Me.ToolStripMenuItem_Excel.Name = "ToolStripMenuItem_Excel"
        Me.ToolStripMenuItem_Excel.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem_Excel.Text = "Excel"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(177, 6)
        '
        'ToolStripMenuItem_Pdf
        '
        Me.ToolStripMenuItem_Pdf.Name = "ToolStripMenuItem_Pdf"
        Me.ToolStripMenuItem_Pdf.Size = New System.Drawing.Size(180, 22)
        Me.ToolStripMenuItem_Pdf.Text = "PDF"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(227, 6)
        '
        'ToolStripMenuItem_Yazdir
        '
        Me.ToolStripMenuItem_Yazdir.Name = "ToolStripMenuItem_Yazdir"
        Me.ToolStripMenuItem_Yazdir.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem_Yazdir.Text = "Yazdır"
        '
        'ToolStripMenuItem_Kapat
        '
        Me.ToolStripMenuItem_Kapat.Name = "ToolStripMenuItem_Kapat"
        Me.ToolStripMenuItem_Kapat.Size = New System.Drawing.Size(230, 22)
        Me.ToolStripMenuItem_Kapat.Text = "Kapat"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane", "DevExpress.XtraBars.TabFormControl", "DevExpress.XtraBars.FluentDesignSystem.FluentDesignFormControl"})
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Top
        Me.DockPanel1.ID = New System.Guid("cc7a35cb-cdcb-4777-853d-0d748b196ae5")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(200, 250)
        Me.DockPanel1.Size = New System.Drawing.Size(1677, 250)
        Me.DockPanel1.Text = "Kontrol Listesi"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.SimpleButton_Watch)
        Me.DockPanel1_Container.Controls.Add(Me.GridControl_Plaka)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(3, 25)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(1671, 222)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'SimpleButton_Watch
        '
        Me.SimpleButton_Watch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton_Watch.ImageOptions.Image = CType(resources.GetObject("SimpleButton_Watch.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton_Watch.Location = New System.Drawing.Point(1580, 3)
        Me.SimpleButton_Watch.Name = "SimpleButton_Watch"
        Me.SimpleButton_Watch.Size = New System.Drawing.Size(88, 40)
        Me.SimpleButton_Watch.TabIndex = 1
        Me.SimpleButton_Watch.Text = "Sorgula"
        '
        'SimpleButton_Yenile
        '
        Me.SimpleButton_Yenile.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton_Yenile.ImageOptions.Image = AppResources.refreshpivottable_32x32
        Me.SimpleButton_Yenile.Location = New System.Drawing.Point(5, 25)
        Me.SimpleButton_Yenile.Name = "SimpleButton_Yenile"
        Me.SimpleButton_Yenile.Size = New System.Drawing.Size(100, 40)
        Me.SimpleButton_Yenile.TabIndex = 3
        Me.SimpleButton_Yenile.Text = "Yenile"
        '
        'GroupControl_Main
        '
        Me.GroupControl_Main.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GroupControl_Main.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.GroupControl_Main.Controls.Add(Me.GridControl_Kontrol_Main)
        Me.GroupControl_Main.Controls.Add(Me.SimpleButton_Yetkili)
        Me.GroupControl_Main.Controls.Add(Me.SimpleButton_Fark)
        Me.GroupControl_Main.Controls.Add(Me.SimpleButton_Yenile)
        Me.GroupControl_Main.Controls.Add(Me.SimpleButton_Query)
        Me.GroupControl_Main.Location = New System.Drawing.Point(1106, 250)
        Me.GroupControl_Main.Name = "GroupControl_Main"
        Me.GroupControl_Main.Size = New System.Drawing.Size(571, 467)
        Me.GroupControl_Main.TabIndex = 0
        Me.GroupControl_Main.Text = "GroupControl_Main"
        '
        'GridControl_Kontrol_Main
        '
        Me.GridControl_Kontrol_Main.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl_Kontrol_Main.Location = New System.Drawing.Point(5, 70)
        Me.GridControl_Kontrol_Main.MainView = Me.GridView2
        Me.GridControl_Kontrol_Main.Name = "GridControl_Kontrol_Main"
        Me.GridControl_Kontrol_Main.Size = New System.Drawing.Size(561, 392)
        Me.GridControl_Kontrol_Main.TabIndex = 0
        Me.GridControl_Kontrol_Main.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.GridControl_Kontrol_Main.UseEmbeddedNavigator = True
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridControl_Kontrol_Main
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowIndicator = False
        Me.GridView2.ViewCaption = "Fark Listesi"
        '
        'SimpleButton_Yetkili
        '
        Me.SimpleButton_Yetkili.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton_Yetkili.ImageOptions.Image = AppResources.user_32x32
        Me.SimpleButton_Yetkili.Location = New System.Drawing.Point(323, 25)
        Me.SimpleButton_Yetkili.Name = "SimpleButton_Yetkili"
        Me.SimpleButton_Yetkili.Size = New System.Drawing.Size(100, 40)
        Me.SimpleButton_Yetkili.TabIndex = 1
        Me.SimpleButton_Yetkili.Text = "Yetkili"
        '
        'SimpleButton_Fark
        '
        Me.SimpleButton_Fark.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.SimpleButton_Fark.ImageOptions.Image = CType(resources.GetObject("SimpleButton_Fark.ImageOptions.Image"), System.Drawing.Image)
        Me.SimpleButton_Fark.Location = New System.Drawing.Point(217, 25)
        Me.SimpleButton_Fark.Name = "SimpleButton_Fark"
        Me.SimpleButton_Fark.Size = New System.Drawing.Size(100, 40)
        Me.SimpleButton_Fark.TabIndex = 2
        Me.SimpleButton_Fark.Text = "Fark Edilen Rapor Kayıtları"
        '
        'DataGridForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1677, 717)
        Me.Controls.Add(Me.GroupControl_Main)
        Me.Controls.Add(Me.GridControl_Kontrol)
        Me.Controls.Add(Me.DockPanel1)
        Me.Name = "DataGridForm"
        Me.Text = "Rapor Kontrol Ekranı"
        CType(Me.GridView_Kontrol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit_Kontrol_TarihSaat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit_Kontrol_Saat, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl_Kontrol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView_Kontrol_TakipEdilen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemPictureEdit_Kontrol_ImageEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemTextEdit_Tarih, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView_Detay, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl_Plaka, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView_Arama, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.GroupControl_Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl_Main.ResumeLayout(False)
        CType(Me.GridControl_Kontrol_Main, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me._authorHistoryGridView = Me.GridView1
        Me.gridView4 = Me.GridView1
        Me.SummaryGridView = Me.GridView2
        ' GridView1 and GridView2 above name the dock grid's third view and the detail grid's view; the
        ' code's gridView1 and gridView2, the same names to Visual Basic, are the list's view and the
        ' dock grid's first view, so they are joined after those two are taken.
        Me._gridControlPersonnel = Me.GridControl_Kontrol
        Me.MainGrid = Me.GridControl_Kontrol
        Me.ResultGrid = Me.GridControl_Kontrol
        Me.ListPanel = Me.GridControl_Kontrol
        Me._gridViewPersonnel = Me.GridView_Kontrol_TakipEdilen
        Me.MainGridView2 = Me.GridView_Kontrol_TakipEdilen
        Me.gridView1 = Me.GridView_Kontrol_TakipEdilen
        Me.ResultView = Me.GridView_Kontrol_TakipEdilen
        Me.MainGridView = Me.GridView_Kontrol_TakipEdilen
        Me.LookupGridView = Me.GridView_Kontrol_TakipEdilen
        Me.NameTextBox = Me.GridView_Kontrol_TakipEdilen
        Me._printButton = Me.SimpleButton_Query
        Me.ActionButton = Me.SimpleButton_Query
        Me.OptionsPanel = Me.SimpleButton_Query
        Me._contextMenuStrip = Me.ContextMenuStrip1
        Me.GridContextMenu = Me.ContextMenuStrip1
        Me._columnPropertiesMenuItem = Me.ToolStripMenuItem_Fark
        Me.MenuItemEdit = Me.ToolStripMenuItem_Fark
        Me._tablePropertiesMenuItem = Me.ToolStripMenuItem_Excel
        Me.MenuItemDelete = Me.ToolStripMenuItem_Excel
        Me._dockManager = Me.DockManager1
        Me.DockingManager = Me.DockManager1
        Me._dockPanel = Me.dockPanel1
        Me.MainDockPanel = Me.dockPanel1
        Me.HeaderPanel = Me.dockPanel1
        Me._dockPanelContainer = Me.DockPanel1_Container
        Me.DockContainer = Me.DockPanel1_Container
        Me.sidePanel = Me.DockPanel1_Container
        Me._gridControlSecondary = Me.GridControl_Plaka
        Me.SecondaryGrid = Me.GridControl_Plaka
        Me.gridControl1 = Me.GridControl_Plaka
        Me._gridViewSecondary = Me.GridView_Arama
        Me.SecondaryGridView = Me.GridView_Arama
        Me.gridView2 = Me.GridView_Arama
        Me._printSecondaryButton = Me.SimpleButton_Watch
        Me.SecondaryButton = Me.SimpleButton_Watch
        Me._gridColumn1 = Me.GridColumn_Arama_Etiket_No
        Me.FirstColumn = Me.GridColumn_Arama_Etiket_No
        Me._gridColumn2 = Me.GridColumn_Arama_Plaka
        Me.SecondColumn = Me.GridColumn_Arama_Plaka
        Me._gridColumn3 = Me.GridColumn_Arama_Cerceve_No
        Me.ThirdColumn = Me.GridColumn_Arama_Cerceve_No
        Me._gridColumn4 = Me.GridColumn_Arama_Motor_No
        Me.FourthColumn = Me.GridColumn_Arama_Motor_No
        Me._gridColumn5 = Me.GridColumn_Arama_Abone_No
        Me.FifthColumn = Me.GridColumn_Arama_Abone_No
        Me._gridColumn6 = Me.GridColumn_Arama_EtiketBasimTarihi
        Me.SixthColumn = Me.GridColumn_Arama_EtiketBasimTarihi
        Me._uydsMenuItem = Me.ToolStripMenuItem_Pdf
        Me.MenuItemRefresh = Me.ToolStripMenuItem_Pdf
        Me._openPersonnelListMenuItem = Me.ToolStripMenuItem_Yazdir
        Me._openUydsPersonnelMenuItem = Me.ToolStripMenuItem_Kapat
        Me._firstSeparator = Me.ToolStripSeparator1
        Me._refreshButton = Me.SimpleButton_Yenile
        Me.commandItem3 = Me.SimpleButton_Yenile
        Me._groupControl = Me.GroupControl_Main
        Me.mainPanel = Me.GroupControl_Main
        Me.DetailPanel = Me.GroupControl_Main
        Me._secondSeparator = Me.ToolStripSeparator2
        Me._personnelDetailMenuItem = Me.ToolStripMenuItem_Detay
        Me.EditMenuItem = Me.ToolStripMenuItem_Detay
        Me._thirdSeparator = Me.ToolStripSeparator3
        Me._gridColumn7 = Me.GridColumn_ID
        Me._gridColumn8 = Me.GridColumn_Ikon
        Me._pictureEditor = Me.RepositoryItemPictureEdit_Kontrol_ImageEdit
        Me._gridColumn9 = Me.GridColumn_Kontrol_Kodu
        Me._gridColumn10 = Me.GridColumn_Kontrol_UyeAdiSoyadi
        Me._gridColumn11 = Me.GridColumn_Kontrol_Kontrolor
        Me._gridColumn12 = Me.GridColumn_RaporAdi
        Me._gridColumn13 = Me.GridColumn_Aciklama
        Me._gridColumn15 = Me.GridColumn_RaporTarihi
        Me._responsibilityAreaColumn = Me.GridColumn_GecerlilikBaslangici
        Me._validResponsibilityAreaColumn = Me.GridColumn_SonKontrolTarihi
        Me._remainingAreaColumn = Me.GridColumn_GecerlilikBitisi
        Me._departureDateColumn = Me.GridColumn_Durum
        Me._authorGridView = Me.GridView_Kontrol
        Me.SummaryResultView = Me.GridView_Kontrol
        Me.IdColumn = Me.GridColumn_Kontrol_ID
        Me._gridColumn17 = Me.GridColumn_Kodu
        Me._gridColumn18 = Me.GridColumn3
        Me._gridColumn19 = Me.GridColumn4
        Me._gridColumn16 = Me.GridColumn_Kontrol_Yetkili
        Me._gridColumn20 = Me.GridColumn_Kontrol_Tarih
        Me._gridColumn21 = Me.GridColumn_Kontrol_Saat
        Me._emailEditor = Me.RepositoryItemTextEdit_Kontrol_TarihSaat
        Me.TitleEditor = Me.RepositoryItemTextEdit_Kontrol_TarihSaat
        Me._mobileEditor = Me.RepositoryItemTextEdit_Kontrol_Saat
        Me._gridColumn22 = Me.GridColumn_Kontrol_Saati
        Me._textAreaEditor = Me.RepositoryItemTextEdit_Tarih
        Me._openUydsListButton = Me.SimpleButton_Yetkili
        Me.commandItem1 = Me.SimpleButton_Yetkili
        Me._addNewPersonnelButton = Me.SimpleButton_Fark
        Me.commandItem2 = Me.SimpleButton_Fark
        Me._gridColumn23 = Me.GridColumn_UyeID
        Me._gridColumn24 = Me.GridColumn_RaporID
        Me._summaryGridControl = Me.GridControl_Kontrol_Main
        Me.DetailLookUp = Me.GridControl_Kontrol_Main
        Me._gridColumn14 = Me.GridColumn_Not
        Me._departedGridView = Me.GridView_Detay
        Me.gridView3 = Me.GridView_Detay
        AddHandler Me.Load, AddressOf Me.HandleFormLoad
        AddHandler Me.FormClosing, AddressOf Me.HandleFormClosing
        AddHandler Me.Resize, AddressOf Me.AdjustLayout
        AddHandler Me.Resize, AddressOf Me.OnResizePanelHeight
        AddHandler Me.dockPanel1.EndSizing, AddressOf Me.OnDockPanelResized
        AddHandler Me.dockPanel1.ClosedPanel, AddressOf Me.OnDockPanelHeightChanged
        AddHandler Me.GridView_Kontrol_TakipEdilen.PopupMenuShowing, AddressOf Me.OnPopupMenuShowing
        AddHandler Me.GridView_Kontrol_TakipEdilen.FocusedRowChanged, AddressOf Me.OnFocusedRowChanged
        AddHandler Me.GridView_Kontrol_TakipEdilen.FocusedRowChanged, AddressOf Me.LoadData
        AddHandler Me.GridView_Kontrol_TakipEdilen.ValidateRow, AddressOf Me.OnValidateRow
        AddHandler Me.GridView_Kontrol_TakipEdilen.DoubleClick, AddressOf Me.OpenFocusedPersonnel
        AddHandler Me.GridView_Arama.DoubleClick, AddressOf Me.OnGridRefresh
        AddHandler Me.ToolStripMenuItem_Detay.Click, AddressOf Me.OnOpenDetailsView
        AddHandler Me.ToolStripMenuItem_Fark.Click, AddressOf Me.OpenDialog
        AddHandler Me.ToolStripMenuItem_Excel.Click, AddressOf Me.OpenNewDialog
        AddHandler Me.ToolStripMenuItem_Pdf.Click, AddressOf Me.OnRefreshClicked
        AddHandler Me.ToolStripMenuItem_Kapat.Click, AddressOf Me.OnShowMessageBox
        AddHandler Me.SimpleButton_Yetkili.Click, AddressOf Me.OpenImportDialog
        AddHandler Me.SimpleButton_Fark.Click, AddressOf Me.OpenPersonnelEditor
        AddHandler Me.SimpleButton_Yenile.Click, AddressOf Me.HandleRefresh
        AddHandler Me.SimpleButton_Query.Click, AddressOf Me.OnPrintClick
        AddHandler Me.SimpleButton_Watch.Click, AddressOf Me.OnExportClick

    End Sub

End Class
