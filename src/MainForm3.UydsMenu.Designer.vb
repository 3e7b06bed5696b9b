Partial Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Windows Form Designer generated code"
    Friend WithEvents CmdUYDSMenuYibfGoster As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CmdUYDSMenuYibfGuncelle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CmdUYDSMenuYIBFMuteahhit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CmdUYDSMenuTeslimTutanagi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CmdUYDSMenuKoordinatBilgisi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CmdUYDSMenuIsBitirmeTalebi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CmdUYDSMenuRuhsatDevirBasvurusu As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CmdUYDSMenuHazirBetonDokum As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CmdUYDSMenuTarihceGoster As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CmdUYDSMenuSeviyeHakedisListesi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CmdUYDSMenuAylikSeviyeBilgisi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CmdUYDSMenuYibfYazdir As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents CmdUYDSMenuSozlesmeYazdir As DevExpress.XtraBars.BarButtonItem

#End Region
End Class
