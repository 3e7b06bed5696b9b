<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents VGridSantiyeBilgileri As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPersoneller As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabProje As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabImalat As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabHakedis As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabCari As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabBanka As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabLaboratuvar As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabYazisma As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabNotlar As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabTarihler As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabGorevler As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabRehber As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabYapiTanimlamasi As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabEkbilgi As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RepositoryItemMemoEditAdres As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents RepositoryItemComboBoxKDVOranlari As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemComboBoxTevkifatOrani As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemComboBoxDamgaVergisimuafiyet As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemTCNo As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents rowyapibilgileri As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowyibf As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowpap As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowisintanimi As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowprojeadi As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowyapiadresi As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowIdare As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowmahalle As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowinsaatalani As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowkismi As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowkalanalan As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categoryyapisahibi As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowYapisahibi As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowyapisahibiTC As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowyapisahibiadresi As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowyapisahibivekili As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categoryfaturabilgileri As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowfaturaunvan As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowfaturaadres As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowfaturavergidairesi As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowfaturavergino As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowtevkifatorani As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categorymuteahhit As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowmuteahhit As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowmuteahhittc As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowmuteahhitsicilno As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categorysantiyesefi As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowsantiyesefi As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowsantiyesefiTC As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowsantiyesefimeslek As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowsantiyesefisicilno As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categorydenetim As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowsozlesmesuresi As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowyapisinifigrubu As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowdenetimoranibeyan As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowdenetimoraniguncel As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowbirimfiyat As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowsanayiyapisimi As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowtasiyicisistem As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowkatadedi As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowbodrumkatadedi As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents categorydevir As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowdeviralinanydk As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowdevirseviye As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RepositoryItemComboBoxMeslekler As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanelsol As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents CmdVgridKaydet As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DockPanelsag As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel2_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DockPanelAlt As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer1 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GridControlPersonel As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAktifPersonel As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn11 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn17 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn18 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn19 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ContextMenuStripPersonel As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PersonelDetaylarınıGösterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridControlMuellif As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewMuellif As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn23 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn24 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridRehber As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewRehber As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn25 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn26 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn27 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn28 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents VGridTarihler As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents rowdagitim As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowRuhsat As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowSozlesme As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowKabaInsaat As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowIsyeriTeslim As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowToprak As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowTemel As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowZemin As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowBodrum As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowSubasman As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowKat As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowcati As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowSuyalitim As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowIsiyalitim As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowKanalizasyon As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowMekanik As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowElektrik As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowFesih As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowIsBitim As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowIskan As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowYDSGuncelleme As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowRuhsatRed As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDagitimIptal As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents GridHakedis As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewHakedis As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn29 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn30 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn31 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn32 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn33 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn34 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnFaturaTarihi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn37 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnFaturaNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControlDosyalar As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewDosyalar As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn49 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn50 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn51 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridImalatlar As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewImalatlar As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn52 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn53 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn54 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridLaboratuvar As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewLaboratuvar As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn58 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn59 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn60 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn61 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPageTarihce As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPageSorunlar As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControlTarihce As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewTarihce As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn76 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn77 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn78 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControlYDSSorunlar As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewYDSSorunlar As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn79 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn80 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn81 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DockPanelNotlar As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents ControlContainer2 As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents panelContainer1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TxtHakedisNotlari As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TxtGenelNotlar As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents checkAyrilanPersonelleriGoster As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridColumnGorevlendirmeT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnAyrilmaT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CmdBelgeListesiYenile As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdUYDSYibfAc As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents categoryeskiruhsat As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents roweskiruhsatno1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents roweskiruhsattarih1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents roweskiruhsatno2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents roweskiruhsattarih2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDurum As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowRuhsatNo As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowRuhsatTarihi As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents ContextMenuGenel As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuKayitSil As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridBanka As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewBanka As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn70 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn83 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn12 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumnYatan As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnCekilen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridCari As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewCari As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn71 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnCariTarih As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemCariFirma As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemGelirGider As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridColumnCariAciklama As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnCariIslemKalem As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryCariIslemKalem As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents RepositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn13 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnCariGelir As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnCariGider As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn14 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabPageKoordinat As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents VGridProje As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents rowGenelDosya As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowMimariProje As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowStatikProje As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowElkProje As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowMakinaProje As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowStatikHesap As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowZemindosya As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowisiyalitimdosya As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents GridControlKoordinat As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewKoordinat As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn15 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ComboBoxKoordinatTip As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents RepositoryItemKoordinat As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn16 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn20 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn21 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn22 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn66 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTel As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemCep As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemEposta As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemNot As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridControlYapiTanimlama As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewYapiTanimlama As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn67 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn68 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnKatAciklama As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn72 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn73 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn74 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn75 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn82 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn84 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn85 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn86 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn87 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn88 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn89 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn90 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn91 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents mnyazdir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemAra As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemMemoEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents VGridControlEkBilgi As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents RepositoryItemS As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemC As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemD As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RepositoryItemB As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents RepositoryItemN As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents GridColumn92 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn93 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CmdYeniNot As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdYeniYazisma As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridYazisma As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewYazisma As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn39 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn44 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn94 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn95 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn96 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn97 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn98 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn99 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridNotlar As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewNotlar As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn40 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn46 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn47 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn41 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridGorev As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewGorev As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn42 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn101 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn102 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn104 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn105 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn106 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumnTamamlandimi As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn43 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CmdYeniGorev As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CmdYeniImalat As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn45 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CmdYeniRapor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridColumn48 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn63 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn64 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn107 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEditImalatlar As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents categoryFizikikonum As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents category As DevExpress.XtraVerticalGrid.Rows.CategoryRow
    Friend WithEvents rowA0 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowR As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowI As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowBetonSinif As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDonati As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents RepositoryItemComboBoxBetonSinif As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemTextEdit_L_15 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit_L_3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents CmdMobiliGuncelle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabSantiyeKontrol As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridSantiyeKontrol As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewSantiyeKontrol As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridColumn55 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn56 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn57 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn62 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn65 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemPictureEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit
    Friend WithEvents GridColumn100 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CmdYeniSantiyeKontrol As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents GridColumn69 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn103 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CmdAcilirMenu As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents RepositoryItemComboBoxIndirimYuzde As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents rowIndirimYuzde As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents GridColumn35 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn36 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn38 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn108 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn109 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn110 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemComboBoxTakipDurum As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents rowTakipDurum As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents CmdTarihceGoster As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryItemMemoEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents rowkoordinat As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents GridColumn111 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn112 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn113 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn114 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn115 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn116 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn117 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn118 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn119 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn120 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn121 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn123 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn122 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn124 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn125 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn126 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents TabloÖzellikleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SütunÖzellikleriToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GridColumn127 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn128 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn129 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemTextEdit_Max100 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemComboBoxTasiyiciSistem As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridColumn130 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemMemoEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuSutunOzellik As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuTabloozellik As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RepositoryItemDateEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit

    Private _recordId As Integer
    Private _intValueB As Integer
    Private _dataTable As DataTable


    Friend WithEvents VGridMain, VGridDetail, VGridSummary, vgrdProperties, vgrdData, DifferenceEdit, ValueEdit1 As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents PanelHeader, PanelLeft, PanelBottom As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents grdSummary, grdExport, grdHeaders, grdColumns, grdByDate, grdByDateAlt, grdPaged, grdAlternate, grdAutoWidth, grdSorts, grdGroups, grdLookup, grdTotals, grdSpreadsheet, grdRecords, grdRecordGrid, gcPrimary, gcSecondary, GridControl1, GridControl2, GridControl3, GridControl4, GridControl5, GridControl6, DetailGridControl, summaryGridControl, exportGridControl, hostGridControl, RecordsGrid As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewList, gvRows, firstGridView, secondGridView, thirdGridView, fourthGridView, accountGridView, RecordsView, GridView2, GridView6, GridView7, GridView8, GridView9 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents tabSummary, tabExport, tabProperties, tabHeaders, tabColumns, tabByDate, tabByDateAlt, tabPaged, tabAlternate, tabAutoWidth, tabSorts, tabGroups, tabLookup, tabTotals, tabVertical, tabSpreadsheet, tabRecords, tabRecordGrid, tabDocument, tabEnable, tabDisable As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grdExportDetail, grdExportQuery As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents riTextEdit, riTextEditAlt As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents riCheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents riComboBox, firstChoiceList, secondChoiceList As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents riDateEdit As DevExpress.XtraEditors.Repository.RepositoryItemDateEdit
    Friend WithEvents relatedRecordEdit As DevExpress.XtraEditors.TextEdit
    Friend WithEvents firstNoteEdit, secondNoteEdit As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents FilterEdit1, ShowAllCheck, EditKey As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents OptionsRadioGroup As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LookupNote, cmbSource As DevExpress.XtraEditors.LookUpEdit
    Friend WithEvents btnPrint As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents EditButton, PopupNote, ButtonNotes, ButtonHistory, SimpleButton1, SimpleButton2, ctrlToggle As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents StatusLabel As DevExpress.XtraEditors.LabelControl
    Friend WithEvents mainLayoutControl As DevExpress.XtraBars.BarManager
    Friend WithEvents exportPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents DropDownOwner, ToolbarMain, ToolbarDetail As DevExpress.XtraBars.BarManager
    Friend WithEvents ActionMenuItem, SecondaryActionMenuItem, ExtraMenuItem1, ExtraMenuItem2, ExtraMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlertNotes As DevExpress.XtraBars.Alerter.AlertControl
    Private recordVerticalGrid, summaryVerticalGrid As DevExpress.XtraVerticalGrid.VGridControl
    Private PrimaryMemoEdit, SecondaryMemoEdit As DevExpress.XtraEditors.MemoEdit

    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me._components) With {.Form = Me}
        Me.PanelHeader = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "PanelHeader", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Right, .Width = 300}
        Me.PanelLeft = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "PanelLeft", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Left, .Width = 300}
        Me.PanelBottom = New DevExpress.XtraBars.Docking.DockPanel() With {.Name = "PanelBottom", .Dock = DevExpress.XtraBars.Docking.DockingStyle.Bottom, .Height = 150}
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.PanelHeader, Me.PanelLeft, Me.PanelBottom})
        Me.DockPanelsol = Me.PanelLeft
        Me.DockPanelsag = Me.PanelHeader
        Me.DockPanelAlt = Me.PanelBottom
        Me.VGridMain = New DevExpress.XtraVerticalGrid.VGridControl() With {.Name = "VGridMain", .Dock = DockStyle.Fill}
        Me.VGridDetail = New DevExpress.XtraVerticalGrid.VGridControl() With {.Name = "VGridDetail", .Dock = DockStyle.Fill}
        Me.VGridSummary = New DevExpress.XtraVerticalGrid.VGridControl() With {.Name = "VGridSummary", .Dock = DockStyle.Fill}
        Me.vgrdProperties = New DevExpress.XtraVerticalGrid.VGridControl() With {.Name = "vgrdProperties", .Dock = DockStyle.Fill}
        Me.vgrdData = New DevExpress.XtraVerticalGrid.VGridControl() With {.Name = "vgrdData", .Dock = DockStyle.Fill}
        Me.recordVerticalGrid = Me.VGridMain
        Me.summaryVerticalGrid = Me.VGridSummary
        Me.firstChoiceList = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.secondChoiceList = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.VGridMain.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.firstChoiceList, Me.secondChoiceList})
        Me.riTextEdit = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.riTextEditAlt = New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit()
        Me.riCheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.riComboBox = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.riDateEdit = New DevExpress.XtraEditors.Repository.RepositoryItemDateEdit()
        Me.vgrdProperties.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.riTextEdit, Me.riTextEditAlt, Me.riCheckEdit, Me.riComboBox, Me.riDateEdit})
        Me.PanelHeader.Controls.Add(Me.VGridMain)
        Me.PanelLeft.Controls.Add(Me.VGridSummary)
        Me.PanelBottom.Controls.Add(Me.VGridDetail)
        Me.grdSummary = New DevExpress.XtraGrid.GridControl() With {.Name = "grdSummary", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.grdExport = New DevExpress.XtraGrid.GridControl() With {.Name = "grdExport", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.grdHeaders = New DevExpress.XtraGrid.GridControl() With {.Name = "grdHeaders", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.grdColumns = New DevExpress.XtraGrid.GridControl() With {.Name = "grdColumns", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.grdByDate = New DevExpress.XtraGrid.GridControl() With {.Name = "grdByDate", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.grdByDateAlt = New DevExpress.XtraGrid.GridControl() With {.Name = "grdByDateAlt", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.grdPaged = New DevExpress.XtraGrid.GridControl() With {.Name = "grdPaged", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.grdAlternate = New DevExpress.XtraGrid.GridControl() With {.Name = "grdAlternate", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.grdAutoWidth = New DevExpress.XtraGrid.GridControl() With {.Name = "grdAutoWidth", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.grdSorts = New DevExpress.XtraGrid.GridControl() With {.Name = "grdSorts", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.grdGroups = New DevExpress.XtraGrid.GridControl() With {.Name = "grdGroups", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.grdLookup = New DevExpress.XtraGrid.GridControl() With {.Name = "grdLookup", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.grdTotals = New DevExpress.XtraGrid.GridControl() With {.Name = "grdTotals", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.grdSpreadsheet = New DevExpress.XtraGrid.GridControl() With {.Name = "grdSpreadsheet", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.grdRecords = New DevExpress.XtraGrid.GridControl() With {.Name = "grdRecords", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.grdRecordGrid = New DevExpress.XtraGrid.GridControl() With {.Name = "grdRecordGrid", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.gcPrimary = New DevExpress.XtraGrid.GridControl() With {.Name = "gcPrimary", .Dock = DockStyle.Left, .Width = 200, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.gcSecondary = New DevExpress.XtraGrid.GridControl() With {.Name = "gcSecondary", .Dock = DockStyle.Left, .Width = 200, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.GridControl1 = Me.grdSummary
        Me.GridControl2 = Me.grdAlternate
        Me.GridControl3 = Me.grdRecords
        Me.GridControl4 = Me.grdHeaders
        Me.GridControl5 = Me.grdByDate
        Me.GridControl6 = Me.grdByDateAlt
        Me.DetailGridControl = Me.grdSpreadsheet
        Me.summaryGridControl = Me.grdSummary
        Me.exportGridControl = New DevExpress.XtraGrid.GridControl() With {.Name = "exportGridControl", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.hostGridControl = New DevExpress.XtraGrid.GridControl() With {.Name = "hostGridControl", .Dock = DockStyle.Fill, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.RecordsGrid = New DevExpress.XtraGrid.GridControl() With {.Name = "RecordsGrid", .Dock = DockStyle.Left, .Width = 200, .MainView = New DevExpress.XtraGrid.Views.Grid.GridView()}
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView() With {.Name = "GridView1"}
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView() With {.Name = "GridView2"}
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView() With {.Name = "GridView3"}
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView() With {.Name = "GridView4"}
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView() With {.Name = "GridView5"}
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2, Me.GridView3, Me.GridView4, Me.GridView5})
        Me.GridView7 = CType(Me.GridControl2.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Me.GridView6 = CType(Me.GridControl3.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Me.GridView8 = CType(Me.GridControl4.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Me.GridView9 = CType(Me.GridControl5.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Me.gvRows = CType(Me.grdRecords.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Me.GridViewList = CType(Me.grdRecordGrid.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Me.RecordsView = CType(Me.RecordsGrid.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Me.accountGridView = CType(Me.gcPrimary.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Me.firstGridView = CType(Me.hostGridControl.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Me.secondGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.thirdGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.fourthGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.hostGridControl.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.secondGridView, Me.thirdGridView, Me.fourthGridView})
        Me.MainGridControl = Me.grdByDateAlt
        Me.MainGridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.MainGridControl.MainView = Me.MainGridView
        Me.DetailGridView = CType(Me.DetailGridControl.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl() With {.Dock = DockStyle.Fill}
        Me.tabSummary = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabSummary", .Text = "Summary"}
        Me.tabExport = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabExport", .Text = "Export"}
        Me.tabProperties = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabProperties", .Text = "Properties"}
        Me.tabHeaders = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabHeaders", .Text = "Headers"}
        Me.tabColumns = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabColumns", .Text = "Columns"}
        Me.tabByDate = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabByDate", .Text = "ByDate"}
        Me.tabByDateAlt = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabByDateAlt", .Text = "ByDateAlt"}
        Me.tabPaged = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabPaged", .Text = "Paged"}
        Me.tabAlternate = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabAlternate", .Text = "Alternate"}
        Me.tabAutoWidth = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabAutoWidth", .Text = "AutoWidth"}
        Me.tabSorts = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabSorts", .Text = "Sorts"}
        Me.tabGroups = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabGroups", .Text = "Groups"}
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabLookup", .Text = "Lookup"}
        Me.tabTotals = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabTotals", .Text = "Totals"}
        Me.tabVertical = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabVertical", .Text = "Vertical"}
        Me.tabSpreadsheet = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabSpreadsheet", .Text = "Spreadsheet"}
        Me.tabRecords = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabRecords", .Text = "Records"}
        Me.tabRecordGrid = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabRecordGrid", .Text = "RecordGrid"}
        Me.tabDocument = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabDocument", .Text = "Document"}
        Me.tabEnable = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabEnable", .Text = "Enable"}
        Me.tabDisable = New DevExpress.XtraTab.XtraTabPage() With {.Name = "tabDisable", .Text = "Disable"}
        Me.tabSummary.Controls.Add(Me.grdSummary)
        Me.tabExport.Controls.Add(Me.grdExport)
        Me.tabProperties.Controls.Add(Me.vgrdProperties)
        Me.tabHeaders.Controls.Add(Me.grdHeaders)
        Me.tabColumns.Controls.Add(Me.grdColumns)
        Me.tabByDate.Controls.Add(Me.grdByDate)
        Me.tabByDateAlt.Controls.Add(Me.grdByDateAlt)
        Me.tabPaged.Controls.Add(Me.grdPaged)
        Me.tabAlternate.Controls.Add(Me.grdAlternate)
        Me.tabAutoWidth.Controls.Add(Me.grdAutoWidth)
        Me.tabSorts.Controls.Add(Me.grdSorts)
        Me.tabGroups.Controls.Add(Me.grdGroups)
        Me.tabLookup.Controls.Add(Me.grdLookup)
        Me.tabTotals.Controls.Add(Me.grdTotals)
        Me.tabVertical.Controls.Add(Me.vgrdData)
        Me.tabSpreadsheet.Controls.Add(Me.grdSpreadsheet)
        Me.tabRecords.Controls.Add(Me.grdRecords)
        Me.tabRecordGrid.Controls.Add(Me.grdRecordGrid)
        Me.grdExportDetail = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.grdExportQuery = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.grdExport.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.grdExportDetail, Me.grdExportQuery})
        Me.tabDocument.Controls.Add(Me.exportGridControl)
        Me.tabDisable.Controls.Add(Me.hostGridControl)
        Me.XtraTabControl1.TabPages.AddRange(New System.Windows.Forms.TabPage() {Me.tabSummary, Me.tabExport, Me.tabProperties, Me.tabHeaders, Me.tabColumns, Me.tabByDate, Me.tabByDateAlt, Me.tabPaged, Me.tabAlternate, Me.tabAutoWidth, Me.tabSorts, Me.tabGroups, Me.tabLookup, Me.tabTotals, Me.tabVertical, Me.tabSpreadsheet, Me.tabRecords, Me.tabRecordGrid, Me.tabDocument, Me.tabEnable, Me.tabDisable})
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton() With {.Text = "SimpleButton1", .Dock = DockStyle.Top}
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton() With {.Text = "SimpleButton2", .Dock = DockStyle.Top}
        Me.ctrlToggle = New DevExpress.XtraEditors.SimpleButton() With {.Dock = DockStyle.Top}
        Me.tabEnable.Controls.Add(Me.ctrlToggle)
        Me.EditButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Düzenle", .Dock = DockStyle.Top}
        Me.DeleteButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Sil", .Dock = DockStyle.Top}
        Me.ActionButton = New DevExpress.XtraEditors.SimpleButton() With {.Text = "Kaydet", .Dock = DockStyle.Top}
        Me.PopupNote = New DevExpress.XtraEditors.SimpleButton() With {.Dock = DockStyle.Top}
        Me.ButtonNotes = New DevExpress.XtraEditors.SimpleButton() With {.Dock = DockStyle.Top, .Visible = False}
        Me.ButtonHistory = New DevExpress.XtraEditors.SimpleButton() With {.Dock = DockStyle.Top, .Visible = False}
        Me.btnPrint = New DevExpress.XtraEditors.DropDownButton() With {.Dock = DockStyle.Top}
        Me.StatusLabel = New DevExpress.XtraEditors.LabelControl() With {.Dock = DockStyle.Bottom}
        Me.relatedRecordEdit = New DevExpress.XtraEditors.TextEdit() With {.Dock = DockStyle.Top}
        Me.firstNoteEdit = New DevExpress.XtraEditors.MemoEdit() With {.Name = "firstNoteEdit", .Dock = DockStyle.Top}
        Me.secondNoteEdit = New DevExpress.XtraEditors.MemoEdit() With {.Name = "secondNoteEdit", .Dock = DockStyle.Top}
        Me.DifferenceEdit = New DevExpress.XtraVerticalGrid.VGridControl() With {.Name = "DifferenceEdit", .Dock = DockStyle.Top, .Height = 40}
        Me.ValueEdit1 = New DevExpress.XtraVerticalGrid.VGridControl() With {.Name = "ValueEdit1", .Dock = DockStyle.Top, .Height = 40}
        Me.PrimaryMemoEdit = Me.firstNoteEdit
        Me.SecondaryMemoEdit = Me.secondNoteEdit
        Me.FilterEdit1 = New DevExpress.XtraEditors.CheckEdit() With {.Dock = DockStyle.Top}
        Me.ShowAllCheck = New DevExpress.XtraEditors.CheckEdit() With {.Dock = DockStyle.Top}
        Me.EditKey = New DevExpress.XtraEditors.CheckEdit() With {.Dock = DockStyle.Top}
        Me.OptionsRadioGroup = New DevExpress.XtraEditors.RadioGroup() With {.Dock = DockStyle.Top, .Height = 46}
        Me.LookupNote = New DevExpress.XtraEditors.LookUpEdit() With {.Dock = DockStyle.Top}
        Me.cmbSource = New DevExpress.XtraEditors.LookUpEdit() With {.Dock = DockStyle.Top}
        Me.PanelLeft.Controls.AddRange(New Control() {Me.StatusLabel, Me.btnPrint, Me.ActionButton, Me.EditButton, Me.DeleteButton, Me.PopupNote, Me.ButtonNotes, Me.ButtonHistory, Me.SimpleButton1, Me.SimpleButton2, Me.relatedRecordEdit, Me.firstNoteEdit, Me.secondNoteEdit, Me.DifferenceEdit, Me.ValueEdit1, Me.FilterEdit1, Me.ShowAllCheck, Me.EditKey, Me.OptionsRadioGroup, Me.LookupNote, Me.cmbSource})
        Me.PanelBottom.Controls.AddRange(New Control() {Me.RecordsGrid, Me.gcPrimary, Me.gcSecondary})
        Me.DropDownOwner = New DevExpress.XtraBars.BarManager(Me._components) With {.Form = Me}
        Me.ToolbarMain = Me.DropDownOwner
        Me.mainLayoutControl = Me.DropDownOwner
        Me.ToolbarDetail = New DevExpress.XtraBars.BarManager(Me._components) With {.Form = Me}
        Me.exportPopupMenu = New DevExpress.XtraBars.PopupMenu(Me.DropDownOwner)
        Me.btnPrint.DropDownControl = Me.exportPopupMenu
        Me.AlertNotes = New DevExpress.XtraBars.Alerter.AlertControl(Me._components)
        Me.GridContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ActionMenuItem = New System.Windows.Forms.ToolStripMenuItem("ActionMenuItem")
        Me.SecondaryActionMenuItem = New System.Windows.Forms.ToolStripMenuItem("SecondaryActionMenuItem")
        Me.ExtraMenuItem1 = New System.Windows.Forms.ToolStripMenuItem("ExtraMenuItem1")
        Me.ExtraMenuItem2 = New System.Windows.Forms.ToolStripMenuItem("ExtraMenuItem2")
        Me.ExtraMenuItem3 = New System.Windows.Forms.ToolStripMenuItem("ExtraMenuItem3")
        Me.GridContextMenu.Items.AddRange(New ToolStripItem() {Me.ActionMenuItem, Me.SecondaryActionMenuItem, Me.ExtraMenuItem1, Me.ExtraMenuItem2, Me.ExtraMenuItem3})
        Me.ColumnContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.TablePropertiesMenuItem = New System.Windows.Forms.ToolStripMenuItem("TablePropertiesMenuItem")
        Me.ColumnPropertiesMenuItem = New System.Windows.Forms.ToolStripMenuItem("ColumnPropertiesMenuItem")
        Me.ContextTablePropertiesMenuItem = New System.Windows.Forms.ToolStripMenuItem("ContextTablePropertiesMenuItem")
        Me.ContextColumnPropertiesMenuItem = New System.Windows.Forms.ToolStripMenuItem("ContextColumnPropertiesMenuItem")
        Me.ColumnContextMenu.Items.AddRange(New ToolStripItem() {Me.TablePropertiesMenuItem, Me.ColumnPropertiesMenuItem, Me.ContextTablePropertiesMenuItem, Me.ContextColumnPropertiesMenuItem})
        Me.CmdYeniNot = New DevExpress.XtraEditors.SimpleButton() With {.Name = "CmdYeniNot", .Dock = DockStyle.Top}
        Me.CmdYeniYazisma = New DevExpress.XtraEditors.SimpleButton() With {.Name = "CmdYeniYazisma", .Dock = DockStyle.Top}
        Me.CmdYeniGorev = New DevExpress.XtraEditors.SimpleButton() With {.Name = "CmdYeniGorev", .Dock = DockStyle.Top}
        Me.CmdYeniRapor = New DevExpress.XtraEditors.SimpleButton() With {.Name = "CmdYeniRapor", .Dock = DockStyle.Top}
        Me.tabAlternate.Controls.Add(Me.CmdYeniNot)
        Me.tabRecords.Controls.Add(Me.CmdYeniYazisma)
        Me.tabHeaders.Controls.Add(Me.CmdYeniGorev)
        Me.tabSpreadsheet.Controls.Add(Me.CmdYeniRapor)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.AddRange(New Control() {Me.PanelLeft, Me.PanelHeader, Me.PanelBottom})
        Me.ClientSize = New System.Drawing.Size(1100, 900)
        AddHandler Me.Load, AddressOf Me.HandleFormLoad
        AddHandler Me.Load, AddressOf Me.RestoreSavedState
        AddHandler Me.Load, AddressOf Me.OnFormLoad
        AddHandler Me.FormClosing, AddressOf Me.HandleFormClosing
        AddHandler Me.FormClosing, AddressOf Me.OnFormClosing
        AddHandler Me.DifferenceEdit.Resize, AddressOf Me.UpdateDifference
        AddHandler Me.ValueEdit1.Resize, AddressOf Me.OnRecalculateTotals
        AddHandler Me.VGridMain.CellValueChanged, AddressOf Me.OnCellValueChanged
        AddHandler Me.VGridMain.ValidateRecord, AddressOf Me.OnValidateRecord
        AddHandler Me.VGridMain.ValidatingEditor, AddressOf Me.ValidateEditorInput
        AddHandler Me.XtraTabControl1.SelectedPageChanging, AddressOf Me.OnTabPageChanging
        AddHandler Me.tabEnable.Click, AddressOf Me.OnEnablePageClick
        AddHandler Me.tabDisable.Click, AddressOf Me.OnDisablePageClick
        AddHandler Me.ShowAllCheck.EditValueChanged, AddressOf Me.OnResetClick
        AddHandler Me.FilterEdit1.EditValueChanged, AddressOf Me.OnApplyFilter
        AddHandler Me.EditKey.EditValueChanged, AddressOf Me.OnToggleBusy
        AddHandler Me.ActionButton.Click, AddressOf Me.OnUpdateButtonStates
        AddHandler Me.EditButton.Click, AddressOf Me.EditFocusedPersonnel
        AddHandler Me.DeleteButton.Click, AddressOf Me.DeleteFocusedRow
        AddHandler Me.btnPrint.Click, AddressOf Me.PrintPages
        AddHandler Me.SimpleButton1.Click, AddressOf Me.OnOpenFile
        AddHandler Me.SimpleButton2.Click, AddressOf Me.OnOpenFile
        AddHandler Me.CmdYeniNot.Click, AddressOf Me.OnShowSelectDialog
        AddHandler Me.CmdYeniYazisma.Click, AddressOf Me.OnShowInfoDialog
        AddHandler Me.CmdYeniGorev.Click, AddressOf Me.OnShowPromptDialog
        AddHandler Me.CmdYeniRapor.Click, AddressOf Me.OpenRecordClick
        AddHandler Me.GridView7.DoubleClick, AddressOf Me.OnProcessDialogResult
        AddHandler Me.GridView6.DoubleClick, AddressOf Me.OnConfirmDelete
        AddHandler Me.GridView8.DoubleClick, AddressOf Me.OnShowInputDialog
        AddHandler Me.GridView9.DoubleClick, AddressOf Me.OnLoadImage
        AddHandler Me.MainGridView.DoubleClick, AddressOf Me.ShowImageClick
        AddHandler Me.RecordsView.DoubleClick, AddressOf Me.OnRecordsDoubleClick
        AddHandler Me.DetailGridView.DoubleClick, AddressOf Me.CheckAndOpenRecordClick
        AddHandler Me.GridView1.ValidateRow, AddressOf Me.HandleValidateRowAndSave
        AddHandler Me.GridView2.ValidateRow, AddressOf Me.HandleValidateRowName
        AddHandler Me.GridView3.ValidateRow, AddressOf Me.HandleValidateRowCondition
        AddHandler Me.GridView4.ValidateRow, AddressOf Me.HandleValidateRowCheck
        AddHandler Me.GridView5.ValidateRow, AddressOf Me.OnGridValidateRow
        AddHandler Me.GridView1.ShowingEditor, AddressOf Me.HandleShowingEditor
        AddHandler Me.GridView5.ShowingEditor, AddressOf Me.RestrictEditableColumns
        AddHandler Me.GridView1.CustomSummaryCalculate, AddressOf Me.AccumulateCustomSummary
        AddHandler Me.GridView5.CustomSummaryCalculate, AddressOf Me.CalculateCustomSummary
        AddHandler Me.GridView1.PopupMenuShowing, AddressOf Me.HandlePopupMenuShowing
        AddHandler Me.GridView2.PopupMenuShowing, AddressOf Me.HandlePopupMenuShowing
        AddHandler Me.GridView3.PopupMenuShowing, AddressOf Me.HandlePopupMenuShowing
        AddHandler Me.GridView4.PopupMenuShowing, AddressOf Me.HandlePopupMenuShowing
        AddHandler Me.GridView5.PopupMenuShowing, AddressOf Me.HandlePopupMenuShowing
        AddHandler Me.accountGridView.PopupMenuShowing, AddressOf Me.OnPopupMenuShowing
        AddHandler CType(Me.gcSecondary.MainView, DevExpress.XtraGrid.Views.Grid.GridView).PopupMenuShowing, AddressOf Me.OnPopupMenuShowing
        AddHandler Me.ColumnPropertiesMenuItem.Click, AddressOf Me.ShowColumnProperties
        AddHandler Me.TablePropertiesMenuItem.Click, AddressOf Me.ShowTableProperties
        AddHandler Me.ContextColumnPropertiesMenuItem.Click, AddressOf Me.ShowSecondaryColumnProperties
        AddHandler Me.ContextTablePropertiesMenuItem.Click, AddressOf Me.ShowSecondaryTableProperties
        AddHandler Me.ActionMenuItem.Click, AddressOf Me.OpenDocumentEditor
        AddHandler Me.SecondaryActionMenuItem.Click, AddressOf Me.OpenAccountMovements
        AddHandler Me.ExtraMenuItem1.Click, AddressOf Me.OnRefreshClicked
        AddHandler Me.ExtraMenuItem2.Click, AddressOf Me.OpenExportDialog
        AddHandler Me.ExtraMenuItem3.Click, AddressOf Me.RefreshDocument
        AddHandler Me.AlertNotes.AlertClick, AddressOf Me.AlertClick
        AddHandler Me.AlertNotes.ButtonClick, AddressOf Me.AlertButtonClick
    End Sub
End Class
