Partial Public NotInheritable Class ActiveItemsForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ActiveColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ActiveCheck As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1, dgv1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents TextEdit1, Ma_CT, c83609e5d37c327619814d2d6e8dfb21f As DevExpress.XtraEditors.TextEdit
    Friend WithEvents TextEdit2, Ten_CT, c5175a9e87408ad15d433d330b39101b5 As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents CheckEdit1, CheckEdit2, CheckEdit3, CheckEdit4, rieng, chk_kieu, chk_loai, chk_nhom, c163332e91b0888602c025bb695d3e7e8 As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents SourceEdit1 As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents ActionButton1, ActionButton2 As DevExpress.XtraEditors.SimpleButton

    Private Sub InitializeComponent()
        _components = New System.ComponentModel.Container()
        LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        TxtRolAdi = New DevExpress.XtraEditors.TextEdit()
        TxtAciklama = New DevExpress.XtraEditors.MemoEdit()
        CmdKaydet = New DevExpress.XtraEditors.SimpleButton()
        SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        CmdRolSil = New DevExpress.XtraEditors.SimpleButton()
        ListRolleYetkiliKullanicilar = New DevExpress.XtraEditors.ListBoxControl()
        GridControlYetkiler = New DevExpress.XtraGrid.GridControl()
        GridYetkiler = New DevExpress.XtraGrid.Views.Grid.GridView()
        CheckYonetici = New DevExpress.XtraEditors.CheckEdit()
        CheckRaporSihirbazi = New DevExpress.XtraEditors.CheckEdit()
        CheckUYDS = New DevExpress.XtraEditors.CheckEdit()
        CheckAktif = New DevExpress.XtraEditors.CheckEdit()
        GridControl1 = GridControlYetkiler
        GridView1 = GridYetkiler
        dgv1 = GridYetkiler
        TextEdit1 = TxtRolAdi
        Ma_CT = TxtRolAdi
        c83609e5d37c327619814d2d6e8dfb21f = TxtRolAdi
        TextEdit2 = TxtAciklama
        Ten_CT = TxtAciklama
        c5175a9e87408ad15d433d330b39101b5 = TxtAciklama
        CheckEdit1 = CheckAktif
        chk_nhom = CheckAktif
        c163332e91b0888602c025bb695d3e7e8 = CheckAktif
        CheckEdit2 = CheckYonetici
        rieng = CheckYonetici
        CheckEdit3 = CheckRaporSihirbazi
        chk_kieu = CheckRaporSihirbazi
        CheckEdit4 = CheckUYDS
        chk_loai = CheckUYDS
        SourceEdit1 = ListRolleYetkiliKullanicilar
        ActionButton1 = CmdRolSil
        ActionButton2 = CmdKaydet
        GridControlYetkiler.MainView = GridYetkiler
        GridControlYetkiler.Dock = DockStyle.Fill
        Dim top As New FlowLayoutPanel With {.Dock = DockStyle.Top, .Height = 120}
        TxtAciklama.Size = New Size(300, 60)
        ListRolleYetkiliKullanicilar.Size = New Size(200, 100)
        top.Controls.AddRange(New Control() {LabelControl1, TxtRolAdi, LabelControl2, TxtAciklama, CheckAktif, CheckYonetici, CheckRaporSihirbazi, CheckUYDS, LabelControl4, ListRolleYetkiliKullanicilar, CmdKaydet, CmdRolSil, SimpleButton2})
        Controls.AddRange(New Control() {GridControlYetkiler, top})
        ClientSize = New Size(800, 600)
        AddHandler CmdKaydet.Click, AddressOf ValidateAndImport
    End Sub
End Class
