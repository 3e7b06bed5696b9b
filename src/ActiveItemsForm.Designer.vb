Partial Class ActiveItemsForm
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.lbl_hesapAdı = New DevExpress.XtraEditors.LabelControl()
        Me.txt_hesapAdi = New DevExpress.XtraEditors.TextEdit()
        Me.lbl_Aciklama = New DevExpress.XtraEditors.LabelControl()
        Me.mmo_Aciklama = New DevExpress.XtraEditors.MemoEdit()
        Me.btnTamam = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIptaL = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTamamtümü = New DevExpress.XtraEditors.SimpleButton()
        Me.TreeListGrubu = New DevExpress.XtraEditors.ListBoxControl()
        Me.lbl_etiketler = New DevExpress.XtraEditors.LabelControl()
        Me.cmbsilgrup = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.silgrup = New System.Windows.Forms.ToolStripMenuItem()
        Me.silgrupm = New System.Windows.Forms.ToolStripMenuItem()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.DevExpress_XtraGrid_Columns_GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BandedGridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.chk_KENDIHESABIMIZ = New DevExpress.XtraEditors.CheckEdit()
        Me.lbl_bankaHesabi = New DevExpress.XtraEditors.LabelControl()
        Me.chk_BAKIYESIS = New DevExpress.XtraEditors.CheckEdit()
        Me.chk_DOVIZHESABI = New DevExpress.XtraEditors.CheckEdit()
        Me.chk_DEFAULTHSBMI = New DevExpress.XtraEditors.CheckEdit()
        CType(Me.txt_hesapAdi.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.mmo_Aciklama.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TreeListGrubu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.cmbsilgrup.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_KENDIHESABIMIZ.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_BAKIYESIS.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_DOVIZHESABI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chk_DEFAULTHSBMI.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_hesapAdı
        '
        Me.lbl_hesapAdı.Location = New System.Drawing.Point(12, 19)
        Me.lbl_hesapAdı.Name = "lbl_hesapAdı"
        Me.lbl_hesapAdı.Size = New System.Drawing.Size(60, 13)
        Me.lbl_hesapAdı.TabIndex = 134
        Me.lbl_hesapAdı.Text = "Hesap Adı :"
        '
        'txt_hesapAdi
        '
        Me.txt_hesapAdi.Location = New System.Drawing.Point(96, 17)
        Me.txt_hesapAdi.Name = "txt_hesapAdi"
        Me.txt_hesapAdi.Size = New System.Drawing.Size(219, 20)
        Me.txt_hesapAdi.TabIndex = 1
        '
        'lbl_Aciklama
        '
        Me.lbl_Aciklama.Location = New System.Drawing.Point(12, 171)
        Me.lbl_Aciklama.Name = "lbl_Aciklama"
        Me.lbl_Aciklama.Size = New System.Drawing.Size(47, 13)
        Me.lbl_Aciklama.TabIndex = 88
        Me.lbl_Aciklama.Text = "Açıklama:"
        '
        'mmo_Aciklama
        '
        Me.mmo_Aciklama.Location = New System.Drawing.Point(96, 171)
        Me.mmo_Aciklama.Name = "mmo_Aciklama"
        Me.mmo_Aciklama.Size = New System.Drawing.Size(566, 114)
        Me.mmo_Aciklama.TabIndex = 4
        '
        'btnTamam
        '
        Me.btnTamam.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnTamam.Enabled = False
        Me.btnTamam.Location = New System.Drawing.Point(12, 532)
        Me.btnTamam.Name = "btnTamam"
        Me.btnTamam.Size = New System.Drawing.Size(104, 34)
        Me.btnTamam.TabIndex = 2
        Me.btnTamam.Text = "Kaydet"
        '
        'btnIptaL
        '
        Me.btnIptaL.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnIptaL.Location = New System.Drawing.Point(686, 532)
        Me.btnIptaL.Name = "btnIptaL"
        Me.btnIptaL.Size = New System.Drawing.Size(73, 34)
        Me.btnIptaL.TabIndex = 3
        Me.btnIptaL.Text = "Kapat"
        '
        'btnTamamtümü
        '
        Me.btnTamamtümü.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnTamamtümü.Enabled = False
        Me.btnTamamtümü.Location = New System.Drawing.Point(537, 532)
        Me.btnTamamtümü.Name = "btnTamamtümü"
        Me.btnTamamtümü.Size = New System.Drawing.Size(143, 34)
        Me.btnTamamtümü.TabIndex = 2
        Me.btnTamamtümü.Text = "Tamamı Kaydet"
        Me.btnTamamtümü.Visible = False
        '
        'TreeListGrubu
        '
        Me.TreeListGrubu.Location = New System.Drawing.Point(96, 30)
        Me.TreeListGrubu.Name = "TreeListGrubu"
        Me.TreeListGrubu.Size = New System.Drawing.Size(666, 105)
        Me.TreeListGrubu.TabIndex = 2
        '
        'lbl_etiketler
        '
        Me.lbl_etiketler.Location = New System.Drawing.Point(12, 30)
        Me.lbl_etiketler.Name = "lbl_etiketler"
        Me.lbl_etiketler.Size = New System.Drawing.Size(58, 13)
        Me.lbl_etiketler.TabIndex = 160
        Me.lbl_etiketler.Text = "Hesap Grubu:"
        '
        'cmbsilgrup
        '
        Me.cmbsilgrup.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.silgrup, Me.silgrupm})
        Me.cmbsilgrup.Name = "cmbsilgrup"
        Me.cmbsilgrup.Size = New System.Drawing.Size(181, 48)
        '
        'silgrup
        '
        Me.silgrup.Name = "silgrup"
        Me.silgrup.Size = New System.Drawing.Size(180, 22)
        Me.silgrup.Text = "&Sil Hesap Grup"
        '
        'silgrupm
        '
        Me.silgrupm.Name = "silgrupm"
        Me.silgrupm.Size = New System.Drawing.Size(180, 22)
        Me.silgrupm.Text = "Sil Hesap Grubu &Modül"
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridControl1.Location = New System.Drawing.Point(628, 75)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(131, 42)
        Me.GridControl1.TabIndex = 162
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.DevExpress_XtraGrid_Columns_GridColumn1, Me.BandedGridColumn1, Me.GridColumn1, Me.BandedGridColumn2, Me.BandedGridColumn3, Me.GridColumn4, Me.GridColumn2, Me.BandedGridColumn4})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsBehavior.ReadOnly = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'DevExpress_XtraGrid_Columns_GridColumn1
        '
        Me.DevExpress_XtraGrid_Columns_GridColumn1.Caption = "Kasa Türü"
        Me.DevExpress_XtraGrid_Columns_GridColumn1.FieldName = "Kasa Türü"
        Me.DevExpress_XtraGrid_Columns_GridColumn1.Name = "DevExpress_XtraGrid_Columns_GridColumn1"
        '
        'BandedGridColumn1
        '
        Me.BandedGridColumn1.Caption = "Depo"
        Me.BandedGridColumn1.FieldName = "DEPO_ID"
        Me.BandedGridColumn1.Name = "BandedGridColumn1"
        Me.BandedGridColumn1.OptionsColumn.AllowEdit = False
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Depo"
        Me.GridColumn1.FieldName = "DEPO_ADI"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.OptionsColumn.AllowEdit = False
        Me.GridColumn1.Visible = True
        Me.GridColumn1.VisibleIndex = 0
        Me.GridColumn1.Width = 120
        '
        'BandedGridColumn2
        '
        Me.BandedGridColumn2.Caption = "Fiş Numarası"
        Me.BandedGridColumn2.FieldName = "FIS_NO"
        Me.BandedGridColumn2.Name = "BandedGridColumn2"
        Me.BandedGridColumn2.Visible = True
        Me.BandedGridColumn2.VisibleIndex = 1
        Me.BandedGridColumn2.Width = 90
        '
        'BandedGridColumn3
        '
        Me.BandedGridColumn3.Caption = "Adres"
        Me.BandedGridColumn3.FieldName = "Adres"
        Me.BandedGridColumn3.Name = "BandedGridColumn3"
        Me.BandedGridColumn3.Visible = True
        Me.BandedGridColumn3.VisibleIndex = 2
        Me.BandedGridColumn3.Width = 200
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Fiş Yapımcısı"
        Me.GridColumn4.FieldName = "FIS_YAPIMCISI"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = True
        Me.GridColumn4.VisibleIndex = 3
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Kasa Para Birimi"
        Me.GridColumn2.FieldName = "Kasa Para Birimi"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = True
        Me.GridColumn2.VisibleIndex = 4
        Me.GridColumn2.Width = 90
        '
        'BandedGridColumn4
        '
        Me.BandedGridColumn4.Caption = "Fiş Yapımcısı Yetkisi"
        Me.BandedGridColumn4.FieldName = "FIS_YAPIMCISI_YETKISI"
        Me.BandedGridColumn4.Name = "BandedGridColumn4"
        Me.BandedGridColumn4.Visible = True
        Me.BandedGridColumn4.VisibleIndex = 5
        Me.BandedGridColumn4.Width = 110
        '
        'chk_KENDIHESABIMIZ
        '
        Me.chk_KENDIHESABIMIZ.Location = New System.Drawing.Point(181, 13)
        Me.chk_KENDIHESABIMIZ.Name = "chk_KENDIHESABIMIZ"
        Me.chk_KENDIHESABIMIZ.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.chk_KENDIHESABIMIZ.Properties.Appearance.Options.UseFont = True
        Me.chk_KENDIHESABIMIZ.Properties.Caption = " Kendi hesabımız mı ?"
        Me.chk_KENDIHESABIMIZ.Size = New System.Drawing.Size(109, 19)
        Me.chk_KENDIHESABIMIZ.TabIndex = 49
        '
        'lbl_bankaHesabi
        '
        Me.lbl_bankaHesabi.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lbl_bankaHesabi.Appearance.Options.UseFont = True
        Me.lbl_bankaHesabi.Location = New System.Drawing.Point(296, 12)
        Me.lbl_bankaHesabi.Name = "lbl_bankaHesabi"
        Me.lbl_bankaHesabi.Size = New System.Drawing.Size(76, 13)
        Me.lbl_bankaHesabi.TabIndex = 159
        Me.lbl_bankaHesabi.Text = "Banka Hesabı :"
        '
        'chk_BAKIYESIS
        '
        Me.chk_BAKIYESIS.Location = New System.Drawing.Point(484, 39)
        Me.chk_BAKIYESIS.Name = "chk_BAKIYESIS"
        Me.chk_BAKIYESIS.Properties.Caption = ""
        Me.chk_BAKIYESIS.Size = New System.Drawing.Size(18, 19)
        Me.chk_BAKIYESIS.TabIndex = 28
        Me.chk_BAKIYESIS.Visible = False
        '
        'chk_DOVIZHESABI
        '
        Me.chk_DOVIZHESABI.Location = New System.Drawing.Point(484, 62)
        Me.chk_DOVIZHESABI.Name = "chk_DOVIZHESABI"
        Me.chk_DOVIZHESABI.Properties.Caption = ""
        Me.chk_DOVIZHESABI.Size = New System.Drawing.Size(18, 19)
        Me.chk_DOVIZHESABI.TabIndex = 38
        '
        'chk_DEFAULTHSBMI
        '
        Me.chk_DEFAULTHSBMI.Location = New System.Drawing.Point(484, 109)
        Me.chk_DEFAULTHSBMI.Name = "chk_DEFAULTHSBMI"
        Me.chk_DEFAULTHSBMI.Properties.Caption = ""
        Me.chk_DEFAULTHSBMI.Size = New System.Drawing.Size(18, 19)
        Me.chk_DEFAULTHSBMI.TabIndex = 42
        Me.chk_DEFAULTHSBMI.Visible = False
        '
        'ActiveItemsForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(771, 574)
        Me.Controls.Add(Me.chk_DEFAULTHSBMI)
        Me.Controls.Add(Me.lbl_bankaHesabi)
        Me.Controls.Add(Me.chk_DOVIZHESABI)
        Me.Controls.Add(Me.chk_BAKIYESIS)
        Me.Controls.Add(Me.chk_KENDIHESABIMIZ)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.TreeListGrubu)
        Me.Controls.Add(Me.btnTamamtümü)
        Me.Controls.Add(Me.btnIptaL)
        Me.Controls.Add(Me.btnTamam)
        Me.Controls.Add(Me.lbl_Aciklama)
        Me.Controls.Add(Me.txt_hesapAdi)
        Me.Controls.Add(Me.lbl_etiketler)
        Me.Controls.Add(Me.lbl_hesapAdı)
        Me.Controls.Add(Me.mmo_Aciklama)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ActiveItemsForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aktif Kayıtlar"
        CType(Me.txt_hesapAdi.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mmo_Aciklama.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TreeListGrubu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.cmbsilgrup.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_KENDIHESABIMIZ.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_BAKIYESIS.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_DOVIZHESABI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chk_DEFAULTHSBMI.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()
        Me.LabelControl1 = Me.lbl_hesapAdı
        Me.TxtRolAdi = Me.txt_hesapAdi
        Me.TextEdit1 = Me.txt_hesapAdi
        Me.Ma_CT = Me.txt_hesapAdi
        Me.LabelControl2 = Me.lbl_Aciklama
        Me.TxtAciklama = Me.mmo_Aciklama
        Me.TextEdit2 = Me.mmo_Aciklama
        Me.Ten_CT = Me.mmo_Aciklama
        Me.CmdKaydet = Me.btnTamam
        Me.ActionButton2 = Me.btnTamam
        Me.SimpleButton2 = Me.btnIptaL
        Me.CmdRolSil = Me.btnTamamtümü
        Me.ActionButton1 = Me.btnTamamtümü
        Me.ListRolleYetkiliKullanicilar = Me.TreeListGrubu
        Me.SourceEdit1 = Me.TreeListGrubu
        Me.LabelControl4 = Me.lbl_etiketler
        Me.ContextMenuStrip1 = Me.cmbsilgrup
        Me.BelgeTipiEkleToolStripMenuItem = Me.silgrup
        Me.BelgeTipiSilToolStripMenuItem = Me.silgrupm
        Me.GridControlYetkiler = Me.GridControl1
        Me.GridYetkiler = Me.GridView1
        Me.dgv1 = Me.GridView1
        Me.GridColumn3 = Me.DevExpress_XtraGrid_Columns_GridColumn1
        Me.GridColumn5 = Me.BandedGridColumn1
        Me.GridColumn6 = Me.BandedGridColumn2
        Me.GridColumn7 = Me.BandedGridColumn3
        Me.GridColumn8 = Me.BandedGridColumn4
        Me.CheckYonetici = Me.chk_KENDIHESABIMIZ
        Me.CheckEdit2 = Me.chk_KENDIHESABIMIZ
        Me.rieng = Me.chk_KENDIHESABIMIZ
        Me.LabelControl3 = Me.lbl_bankaHesabi
        Me.CheckRaporSihirbazi = Me.chk_BAKIYESIS
        Me.CheckEdit3 = Me.chk_BAKIYESIS
        Me.chk_kieu = Me.chk_BAKIYESIS
        Me.CheckUYDS = Me.chk_DOVIZHESABI
        Me.CheckEdit4 = Me.chk_DOVIZHESABI
        Me.chk_loai = Me.chk_DOVIZHESABI
        Me.CheckAktif = Me.chk_DEFAULTHSBMI
        Me.CheckEdit1 = Me.chk_DEFAULTHSBMI
        Me.chk_nhom = Me.chk_DEFAULTHSBMI
        AddHandler Me.btnTamam.Click, AddressOf Me.ValidateAndImport

    End Sub
End Class
