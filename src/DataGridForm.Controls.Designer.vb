Partial Public NotInheritable Class DataGridForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents MainGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents MainGridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ActionButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridContextMenu As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MenuItemEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuItemDelete As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DockingManager As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents MainDockPanel As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockContainer As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents SecondaryGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents SecondaryGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SecondaryButton As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents FirstColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SecondColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ThirdColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FourthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents FifthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SixthColumn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MenuItemRefresh As System.Windows.Forms.ToolStripMenuItem

    Friend WithEvents gridControl1, ResultGrid, DetailLookUp, GridControl_Kontrol, GridControl_Plaka, GridControl_Kontrol_Main As DevExpress.XtraGrid.GridControl
    Friend WithEvents gridView1, gridView2, gridView3, gridView4, ResultView, SummaryResultView, LookupGridView, NameTextBox, GridView_Kontrol, GridView_Kontrol_TakipEdilen, GridView_Detay, GridView_Arama As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn_Kontrol_ID, GridColumn_Kodu, GridColumn_Kontrol_Yetkili, GridColumn_Kontrol_Tarih, GridColumn_Kontrol_Saat As DevExpress.XtraGrid.Columns.GridColumn
    Friend GridColumn3, GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn_ID, GridColumn_Ikon, GridColumn_Kontrol_Kodu, GridColumn_Kontrol_UyeAdiSoyadi, GridColumn_Kontrol_Kontrolor, GridColumn_RaporAdi, GridColumn_Aciklama, GridColumn_RaporTarihi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn_GecerlilikBaslangici, GridColumn_SonKontrolTarihi, GridColumn_GecerlilikBitisi, GridColumn_Durum, GridColumn_Kontrol_Saati, GridColumn_UyeID, GridColumn_RaporID, GridColumn_Not As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn_Arama_Etiket_No, GridColumn_Arama_Plaka, GridColumn_Arama_Cerceve_No, GridColumn_Arama_Motor_No, GridColumn_Arama_Abone_No, GridColumn_Arama_EtiketBasimTarihi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit_Kontrol_TarihSaat, RepositoryItemTextEdit_Kontrol_Saat, RepositoryItemTextEdit_Tarih, TitleEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemPictureEdit_Kontrol_ImageEdit As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents dockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents mainPanel, GroupControl_Main As DevExpress.XtraEditors.GroupControl
    Friend WithEvents sidePanel, ListPanel, HeaderPanel, DetailPanel, OptionsPanel As Control
    Friend WithEvents commandItem1, commandItem2, commandItem3, SimpleButton_Query, SimpleButton_Watch, SimpleButton_Yenile, SimpleButton_Yetkili, SimpleButton_Fark As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ContextMenuStrip1 As ContextMenuStrip
    Friend WithEvents EditMenuItem, ToolStripMenuItem_Detay, ToolStripMenuItem_Fark, ToolStripMenuItem_Excel, ToolStripMenuItem_Pdf, ToolStripMenuItem_Yazdir, ToolStripMenuItem_Kapat As ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1, ToolStripSeparator2, ToolStripSeparator3 As ToolStripSeparator
End Class
