Partial Class MainForm2
Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents grdColumn_SiraNo, grdColumn_BTipAck, grdColumn_BKayitZamanAck, grdColumn_BAciklamaAck, grdColumn_BSource, grdColumn_BKaynakEkran, grdColumn_BAlanName, grdColumn_BTableName, grdColumn_BKullanici, grdColumn_BKayitZamani, grdColumn_BGuid, grdColumn_BJSON, grdColumn_BMesaj, grdColumn_Sec As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents SimpleButton1, btnAktar, Btn_IncludeKeyPart, Btn_NotIncludeKeyPart, btnInternet2KeyPart, btnInternet2Part, SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents AutoHideContainer1 As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents lblProsses1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Parts_InternetBasliklar, Parts_AnahtarKelimeler As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CheckEditIsCaseSensetive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ButtonEdit1 As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents wbInternet As System.Windows.Forms.WebBrowser
    Friend WithEvents ContextBaslikYeniSatir As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ContextBaslikYeniSatir_DB, ContextBaslikYeniSatir_AK As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager
    Friend MainGrid As DevExpress.XtraGrid.GridControl
    Friend RecordsView, Messages As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WebBrowser1, DocumentEditor, Browser As System.Windows.Forms.WebBrowser
    Friend SelectionButton, DetailGroupGrid As DevExpress.XtraEditors.SimpleButton
    Friend CountdownLabel As DevExpress.XtraEditors.LabelControl
    Friend ProgressPanel As DevExpress.XtraSplashScreen.SplashScreenManager

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Try
            Me._components = New System.ComponentModel.Container()
            Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
            Me.GridView1 = New DevExpress.XtraGrid.Views.[Grid].GridView()
            Me.grdColumn_SiraNo = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.grdColumn_BTipAck = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.grdColumn_BKayitZamanAck = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.grdColumn_BAciklamaAck = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.grdColumn_BSource = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.grdColumn_BKaynakEkran = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.grdColumn_BAlanName = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.grdColumn_BTableName = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.grdColumn_BKullanici = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.grdColumn_BKayitZamani = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.grdColumn_BGuid = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.grdColumn_BJSON = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.grdColumn_BMesaj = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.RepositoryItemPictureEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit()
            Me.grdColumn_Sec = New DevExpress.XtraGrid.Columns.GridColumn()
            Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
            Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me._components)
            Me.AutoHideContainer1 = New DevExpress.XtraBars.Docking.AutoHideContainer()
            Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
            Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
            Me.btnAktar = New DevExpress.XtraEditors.SimpleButton()
            Me.lblProsses1 = New DevExpress.XtraEditors.LabelControl()
            Me.Parts_InternetBasliklar = New DevExpress.XtraEditors.MemoEdit()
            Me.Parts_AnahtarKelimeler = New DevExpress.XtraEditors.MemoEdit()
            Me.Btn_IncludeKeyPart = New DevExpress.XtraEditors.SimpleButton()
            Me.Btn_NotIncludeKeyPart = New DevExpress.XtraEditors.SimpleButton()
            Me.CheckEditIsCaseSensetive = New DevExpress.XtraEditors.CheckEdit()
            Me.ButtonEdit1 = New DevExpress.XtraEditors.ButtonEdit()
            Me.btnInternet2KeyPart = New DevExpress.XtraEditors.SimpleButton()
            Me.btnInternet2Part = New DevExpress.XtraEditors.SimpleButton()
            Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
            Me.wbInternet = New System.Windows.Forms.WebBrowser()
            Me.ContextBaslikYeniSatir = New System.Windows.Forms.ContextMenuStrip(Me._components)
            Me.ContextBaslikYeniSatir_DB = New System.Windows.Forms.ToolStripMenuItem()
            Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
            Me.ContextBaslikYeniSatir_AK = New System.Windows.Forms.ToolStripMenuItem()
            Me.SplashScreenManager1 = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(frmBekleme), True, True)
            CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.AutoHideContainer1.SuspendLayout()
            Me.DockPanel1.SuspendLayout()
            Me.DockPanel1_Container.SuspendLayout()
            CType(Me.Parts_InternetBasliklar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.Parts_AnahtarKelimeler.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.CheckEditIsCaseSensetive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            CType(Me.ButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
            Me.ContextBaslikYeniSatir.SuspendLayout()
            Me.SuspendLayout()
            '
            'GridControl1
            '
            Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.GridControl1.Location = New System.Drawing.Point(197, 129)
            Me.GridControl1.MainView = Me.GridView1
            Me.GridControl1.Name = "GridControl1"
            Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemPictureEdit2})
            Me.GridControl1.Size = New System.Drawing.Size(277, 149)
            Me.GridControl1.TabIndex = 6
            Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
            '
            'GridView1
            '
            Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.grdColumn_SiraNo, Me.grdColumn_BTipAck, Me.grdColumn_BKayitZamanAck, Me.grdColumn_BAciklamaAck, Me.grdColumn_BSource, Me.grdColumn_BKaynakEkran, Me.grdColumn_BAlanName, Me.grdColumn_BTableName, Me.grdColumn_BKullanici, Me.grdColumn_BKayitZamani, Me.grdColumn_BGuid, Me.grdColumn_BJSON, Me.grdColumn_BMesaj, Me.grdColumn_Sec})
            Me.GridView1.GridControl = Me.GridControl1
            Me.GridView1.Name = "GridView1"
            Me.GridView1.OptionsFind.AlwaysVisible = True
            Me.GridView1.OptionsView.ShowAutoFilterRow = True
            Me.GridView1.OptionsView.ShowFooter = True
            Me.GridView1.OptionsView.ShowGroupPanel = False
            Me.GridView1.RowHeight = 30
            '
            'grdColumn_SiraNo
            '
            Me.grdColumn_SiraNo.Caption = "Sira No"
            Me.grdColumn_SiraNo.FieldName = ""
            Me.grdColumn_SiraNo.Name = "grdColumn_SiraNo"
            Me.grdColumn_SiraNo.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(DevExpress.Data.SummaryItemType.Count, "", "")})
            Me.grdColumn_SiraNo.UnboundType = DevExpress.Data.UnboundColumnType.[Object]
            Me.grdColumn_SiraNo.Visible = True
            Me.grdColumn_SiraNo.VisibleIndex = 1
            '
            'grdColumn_BTipAck
            '
            Me.grdColumn_BTipAck.Caption = "BTipAck"
            Me.grdColumn_BTipAck.FieldName = "BTipAck"
            Me.grdColumn_BTipAck.Name = "grdColumn_BTipAck"
            Me.grdColumn_BTipAck.OptionsColumn.AllowEdit = False
            '
            'grdColumn_BKayitZamanAck
            '
            Me.grdColumn_BKayitZamanAck.Caption = "Kayıt Zamanı Açıklama"
            Me.grdColumn_BKayitZamanAck.FieldName = "BKayitZamanAck"
            Me.grdColumn_BKayitZamanAck.Name = "grdColumn_BKayitZamanAck"
            Me.grdColumn_BKayitZamanAck.OptionsColumn.AllowEdit = False
            '
            'grdColumn_BAciklamaAck
            '
            Me.grdColumn_BAciklamaAck.Caption = "BAciklamaAck"
            Me.grdColumn_BAciklamaAck.FieldName = "BAciklamaAck"
            Me.grdColumn_BAciklamaAck.Name = "grdColumn_BAciklamaAck"
            Me.grdColumn_BAciklamaAck.OptionsColumn.AllowEdit = False
            Me.grdColumn_BAciklamaAck.Visible = True
            Me.grdColumn_BAciklamaAck.VisibleIndex = 2
            '
            'grdColumn_BSource
            '
            Me.grdColumn_BSource.Caption = "Kaynak"
            Me.grdColumn_BSource.FieldName = "BSource"
            Me.grdColumn_BSource.Name = "grdColumn_BSource"
            Me.grdColumn_BSource.OptionsColumn.AllowEdit = False
            Me.grdColumn_BSource.Visible = True
            Me.grdColumn_BSource.VisibleIndex = 3
            '
            'grdColumn_BKaynakEkran
            '
            Me.grdColumn_BKaynakEkran.Caption = "Kaynak Ekran"
            Me.grdColumn_BKaynakEkran.FieldName = "BKaynakEkran"
            Me.grdColumn_BKaynakEkran.Name = "grdColumn_BKaynakEkran"
            Me.grdColumn_BKaynakEkran.OptionsColumn.AllowEdit = False
            '
            'grdColumn_BAlanName
            '
            Me.grdColumn_BAlanName.Caption = "Alan"
            Me.grdColumn_BAlanName.FieldName = "BAlanName"
            Me.grdColumn_BAlanName.Name = "grdColumn_BAlanName"
            Me.grdColumn_BAlanName.OptionsColumn.AllowEdit = False
            '
            'grdColumn_BTableName
            '
            Me.grdColumn_BTableName.Caption = "Tablo"
            Me.grdColumn_BTableName.FieldName = "BTableName"
            Me.grdColumn_BTableName.Name = "grdColumn_BTableName"
            Me.grdColumn_BTableName.OptionsColumn.AllowEdit = False
            '
            'grdColumn_BKullanici
            '
            Me.grdColumn_BKullanici.Caption = "Kullanıcı"
            Me.grdColumn_BKullanici.FieldName = "BKullanici"
            Me.grdColumn_BKullanici.Name = "grdColumn_BKullanici"
            Me.grdColumn_BKullanici.OptionsColumn.AllowEdit = False
            Me.grdColumn_BKullanici.Visible = True
            Me.grdColumn_BKullanici.VisibleIndex = 4
            '
            'grdColumn_BKayitZamani
            '
            Me.grdColumn_BKayitZamani.Caption = "KayitZamani"
            Me.grdColumn_BKayitZamani.FieldName = "BKayitZamani"
            Me.grdColumn_BKayitZamani.Name = "grdColumn_BKayitZamani"
            Me.grdColumn_BKayitZamani.OptionsColumn.AllowEdit = False
            Me.grdColumn_BKayitZamani.Visible = True
            Me.grdColumn_BKayitZamani.VisibleIndex = 5
            '
            'grdColumn_BGuid
            '
            Me.grdColumn_BGuid.Caption = "BGuid"
            Me.grdColumn_BGuid.FieldName = "BGuid"
            Me.grdColumn_BGuid.Name = "grdColumn_BGuid"
            Me.grdColumn_BGuid.OptionsColumn.AllowEdit = False
            Me.grdColumn_BGuid.Visible = True
            Me.grdColumn_BGuid.VisibleIndex = 13
            '
            'grdColumn_BJSON
            '
            Me.grdColumn_BJSON.Caption = "JSON"
            Me.grdColumn_BJSON.FieldName = "BJSON"
            Me.grdColumn_BJSON.Name = "grdColumn_BJSON"
            Me.grdColumn_BJSON.OptionsColumn.AllowEdit = False
            Me.grdColumn_BJSON.Visible = True
            Me.grdColumn_BJSON.VisibleIndex = 6
            '
            'grdColumn_BMesaj
            '
            Me.grdColumn_BMesaj.Caption = "Mesaj"
            Me.grdColumn_BMesaj.ColumnEdit = Me.RepositoryItemPictureEdit2
            Me.grdColumn_BMesaj.FieldName = "BMesaj"
            Me.grdColumn_BMesaj.Name = "grdColumn_BMesaj"
            Me.grdColumn_BMesaj.OptionsColumn.AllowEdit = False
            Me.grdColumn_BMesaj.Visible = True
            Me.grdColumn_BMesaj.VisibleIndex = 7
            '
            'RepositoryItemPictureEdit2
            '
            Me.RepositoryItemPictureEdit2.Name = "RepositoryItemPictureEdit2"
            Me.RepositoryItemPictureEdit2.NullText = ""
            Me.RepositoryItemPictureEdit2.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
            '
            'grdColumn_Sec
            '
            Me.grdColumn_Sec.Caption = "SEÇ"
            Me.grdColumn_Sec.FieldName = "ColumnSec"
            Me.grdColumn_Sec.Name = "grdColumn_Sec"
            Me.grdColumn_Sec.OptionsColumn.AllowEdit = False
            Me.grdColumn_Sec.Visible = True
            Me.grdColumn_Sec.VisibleIndex = 0
            '
            'SimpleButton1
            '
            Me.SimpleButton1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.SimpleButton1.Location = New System.Drawing.Point(12, 730)
            Me.SimpleButton1.Name = "SimpleButton1"
            Me.SimpleButton1.Size = New System.Drawing.Size(104, 23)
            Me.SimpleButton1.TabIndex = 7
            Me.SimpleButton1.Text = ""
            '
            'DockManager1
            '
            Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.AutoHideContainer1})
            Me.DockManager1.Form = Me
            Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane"})
            '
            'AutoHideContainer1
            '
            Me.AutoHideContainer1.BackColor = System.Drawing.Color.FromArgb(CType(CType(209, Byte), Integer), CType(CType(219, Byte), Integer), CType(CType(247, Byte), Integer))
            Me.AutoHideContainer1.Controls.Add(Me.DockPanel1)
            Me.AutoHideContainer1.Dock = System.Windows.Forms.DockStyle.Right
            Me.AutoHideContainer1.Location = New System.Drawing.Point(713, 0)
            Me.AutoHideContainer1.Name = "hideContainerRight"
            Me.AutoHideContainer1.Size = New System.Drawing.Size(27, 765)
            '
            'DockPanel1
            '
            Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
            Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Right
            Me.DockPanel1.ID = New System.Guid("0f363cc0-dda7-4828-82f4-ae2376e6a376")
            Me.DockPanel1.Location = New System.Drawing.Point(-9999, -9999)
            Me.DockPanel1.Name = "DockPanel1"
            Me.DockPanel1.OriginalSize = New System.Drawing.Size(310, 200)
            Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Right
            Me.DockPanel1.SavedIndex = 0
            Me.DockPanel1.Size = New System.Drawing.Size(440, 765)
            Me.DockPanel1.Text = "Parçalar"
            Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.Hidden
            '
            'DockPanel1_Container
            '
            Me.DockPanel1_Container.Controls.Add(Me.btnAktar)
            Me.DockPanel1_Container.Controls.Add(Me.lblProsses1)
            Me.DockPanel1_Container.Controls.Add(Me.Parts_InternetBasliklar)
            Me.DockPanel1_Container.Controls.Add(Me.Parts_AnahtarKelimeler)
            Me.DockPanel1_Container.Controls.Add(Me.Btn_IncludeKeyPart)
            Me.DockPanel1_Container.Controls.Add(Me.Btn_NotIncludeKeyPart)
            Me.DockPanel1_Container.Controls.Add(Me.CheckEditIsCaseSensetive)
            Me.DockPanel1_Container.Controls.Add(Me.ButtonEdit1)
            Me.DockPanel1_Container.Location = New System.Drawing.Point(1, 40)
            Me.DockPanel1_Container.Name = "DockPanel1_Container"
            Me.DockPanel1_Container.Size = New System.Drawing.Size(438, 723)
            Me.DockPanel1_Container.TabIndex = 0
            '
            'btnAktar
            '
            Me.btnAktar.Location = New System.Drawing.Point(64, 252)
            Me.btnAktar.Name = "btnAktar"
            Me.btnAktar.Size = New System.Drawing.Size(115, 22)
            Me.btnAktar.TabIndex = 19
            Me.btnAktar.Text = "Aktar"
            '
            'lblProsses1
            '
            Me.lblProsses1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
            Me.lblProsses1.Location = New System.Drawing.Point(8, 253)
            Me.lblProsses1.Name = "lblProsses1"
            Me.lblProsses1.Size = New System.Drawing.Size(27, 13)
            Me.lblProsses1.TabIndex = 18
            Me.lblProsses1.Text = "Liste"
            '
            'Parts_InternetBasliklar
            '
            Me.Parts_InternetBasliklar.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.Parts_InternetBasliklar.Location = New System.Drawing.Point(3, 153)
            Me.Parts_InternetBasliklar.Name = "Parts_InternetBasliklar"
            Me.Parts_InternetBasliklar.Size = New System.Drawing.Size(433, 81)
            Me.Parts_InternetBasliklar.TabIndex = 17
            '
            'Parts_AnahtarKelimeler
            '
            Me.Parts_AnahtarKelimeler.Location = New System.Drawing.Point(3, 26)
            Me.Parts_AnahtarKelimeler.Name = "Parts_AnahtarKelimeler"
            Me.Parts_AnahtarKelimeler.Size = New System.Drawing.Size(433, 83)
            Me.Parts_AnahtarKelimeler.TabIndex = 16
            '
            'Btn_IncludeKeyPart
            '
            Me.Btn_IncludeKeyPart.Location = New System.Drawing.Point(38, 0)
            Me.Btn_IncludeKeyPart.Name = "Btn_IncludeKeyPart"
            Me.Btn_IncludeKeyPart.Size = New System.Drawing.Size(73, 23)
            Me.Btn_IncludeKeyPart.TabIndex = 10
            Me.Btn_IncludeKeyPart.Text = "+ Arı"
            Me.Btn_IncludeKeyPart.Visible = False
            '
            'Btn_NotIncludeKeyPart
            '
            Me.Btn_NotIncludeKeyPart.Location = New System.Drawing.Point(117, 0)
            Me.Btn_NotIncludeKeyPart.Name = "Btn_NotIncludeKeyPart"
            Me.Btn_NotIncludeKeyPart.Size = New System.Drawing.Size(73, 23)
            Me.Btn_NotIncludeKeyPart.TabIndex = 11
            Me.Btn_NotIncludeKeyPart.Text = "- Arı İçer"
            '
            'CheckEditIsCaseSensetive
            '
            Me.CheckEditIsCaseSensetive.Location = New System.Drawing.Point(259, 0)
            Me.CheckEditIsCaseSensetive.Name = "CheckEditIsCaseSensetive"
            Me.CheckEditIsCaseSensetive.Properties.Caption = "Büyük-Küçük Duyarlı"
            Me.CheckEditIsCaseSensetive.Size = New System.Drawing.Size(162, 18)
            Me.CheckEditIsCaseSensetive.TabIndex = 9
            '
            'ButtonEdit1
            '
            Me.ButtonEdit1.EditValue = ""
            Me.ButtonEdit1.Location = New System.Drawing.Point(3, 128)
            Me.ButtonEdit1.Name = "ButtonEdit1"
            Me.ButtonEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
            Me.ButtonEdit1.Size = New System.Drawing.Size(433, 20)
            Me.ButtonEdit1.TabIndex = 20
            '
            'btnInternet2KeyPart
            '
            Me.btnInternet2KeyPart.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
            Me.btnInternet2KeyPart.Location = New System.Drawing.Point(3, 108)
            Me.btnInternet2KeyPart.Name = "btnInternet2KeyPart"
            Me.btnInternet2KeyPart.Size = New System.Drawing.Size(104, 20)
            Me.btnInternet2KeyPart.TabIndex = 15
            Me.btnInternet2KeyPart.Text = "Form->A.Kelimeye(1)"
            '
            'btnInternet2Part
            '
            Me.btnInternet2Part.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
            Me.btnInternet2Part.Location = New System.Drawing.Point(113, 108)
            Me.btnInternet2Part.Name = "btnInternet2Part"
            Me.btnInternet2Part.Size = New System.Drawing.Size(104, 20)
            Me.btnInternet2Part.TabIndex = 14
            Me.btnInternet2Part.Text = "Form->Başlıklar(2)"
            '
            'SimpleButton2
            '
            Me.SimpleButton2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
            Me.SimpleButton2.Location = New System.Drawing.Point(223, 108)
            Me.SimpleButton2.Name = "SimpleButton2"
            Me.SimpleButton2.Size = New System.Drawing.Size(104, 20)
            Me.SimpleButton2.TabIndex = 13
            Me.SimpleButton2.Text = ""
            '
            'wbInternet
            '
            Me.wbInternet.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
            Me.wbInternet.Location = New System.Drawing.Point(3, 278)
            Me.wbInternet.MinimumSize = New System.Drawing.Size(20, 20)
            Me.wbInternet.Name = "wbInternet"
            Me.wbInternet.ScriptErrorsSuppressed = True
            Me.wbInternet.Size = New System.Drawing.Size(433, 445)
            Me.wbInternet.TabIndex = 4
            '
            'ContextBaslikYeniSatir
            '
            Me.ContextBaslikYeniSatir.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContextBaslikYeniSatir_DB, Me.ToolStripSeparator1, Me.ContextBaslikYeniSatir_AK})
            Me.ContextBaslikYeniSatir.Name = "ContextMenuStrip1"
            Me.ContextBaslikYeniSatir.Size = New System.Drawing.Size(188, 54)
            '
            'ContextBaslikYeniSatir_DB
            '
            Me.ContextBaslikYeniSatir_DB.Name = "ContextBaslikYeniSatir_DB"
            Me.ContextBaslikYeniSatir_DB.Size = New System.Drawing.Size(187, 22)
            Me.ContextBaslikYeniSatir_DB.Text = "DB Başlığa Ekle"
            '
            'ToolStripSeparator1
            '
            Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
            Me.ToolStripSeparator1.Size = New System.Drawing.Size(184, 6)
            '
            'ContextBaslikYeniSatir_AK
            '
            Me.ContextBaslikYeniSatir_AK.Name = "ContextBaslikYeniSatir_AK"
            Me.ContextBaslikYeniSatir_AK.Size = New System.Drawing.Size(187, 22)
            Me.ContextBaslikYeniSatir_AK.Text = "Anahtaz Kelimeye Ekle"
            '
            'SplashScreenManager1
            '
            Me.SplashScreenManager1.ClosingDelay = 500
            '
            'MainForm2
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
            Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
            Me.ClientSize = New System.Drawing.Size(740, 765)
            Me.Controls.Add(Me.GridControl1)
            Me.Controls.Add(Me.wbInternet)
            Me.Controls.Add(Me.SimpleButton1)
            Me.Controls.Add(Me.btnInternet2Part)
            Me.Controls.Add(Me.btnInternet2KeyPart)
            Me.Controls.Add(Me.SimpleButton2)
            Me.Controls.Add(Me.AutoHideContainer1)
            Me.Name = "MainForm2"
            Me.Text = ""
            CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.RepositoryItemPictureEdit2, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
            Me.AutoHideContainer1.ResumeLayout(False)
            Me.DockPanel1.ResumeLayout(False)
            Me.DockPanel1_Container.ResumeLayout(False)
            Me.DockPanel1_Container.PerformLayout()
            CType(Me.Parts_InternetBasliklar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.Parts_AnahtarKelimeler.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.CheckEditIsCaseSensetive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            CType(Me.ButtonEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
            Me.ContextBaslikYeniSatir.ResumeLayout(False)
            Me.ResumeLayout(False)
            Me.MainGrid = Me.GridControl1
            Me.RecordsView = Me.GridView1
            Me.Messages = Me.GridView1
            Me.WebBrowser1 = Me.wbInternet
            Me.DocumentEditor = Me.wbInternet
            Me.Browser = Me.wbInternet
            Me.CountdownLabel = Me.lblProsses1
            Me._logMemo = Me.Parts_InternetBasliklar
            Me.ProgressPanel = Me.SplashScreenManager1
            Me.GridContextMenu = Me.ContextBaslikYeniSatir
            Me.wbInternet.ObjectForScripting = New BrowserBridge(Me, Me.wbInternet, DocumentFormatEnum.DownloadOptions.None)
            AddHandler Me.Load, AddressOf Me.OnFormLoad
            AddHandler Me.Shown, AddressOf Me.OnFormShown
            AddHandler Me.FormClosing, AddressOf Me.OnShutdownRequested
            AddHandler Me.GridView1.PopupMenuShowing, AddressOf Me.OnGridPopupMenuShowing
            AddHandler Me.ButtonEdit1.ButtonClick, AddressOf Me.OnButtonPressed
            AddHandler Me.wbInternet.Navigated, AddressOf Me.OnNavigated
            AddHandler Me.wbInternet.DocumentCompleted, AddressOf Me.OnDocumentCompleted

        Catch ex As Exception
            ExceptionReporter.Report(ex, Me)
            Throw
        End Try
    End Sub

End Class
