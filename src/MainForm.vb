Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraTabbedMdi

Partial Public NotInheritable Class MainForm
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Shared means there is one value for the whole process, not one per MainForm instance.
    ''' Opening a second main window does not give it its own user. Being Public, it can be read and
    ''' overwritten from any code that references this class.
    ''' </summary>
    Public Shared _currentUserName As String
    ''' <summary>
    ''' This field follows the same rule as the user name above: one process-wide value that any
    ''' caller can change.
    ''' </summary>
    Public Shared _currentFirmName As String

    ''' <summary>
    ''' A field initializer runs before the constructor body. So this value is already in place when
    ''' InitializeComponent executes, and the form never sees this field as Nothing.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer = ComponentsHolder53.Components

    ''' <summary>
    ''' Order matters. InitializeComponent creates every WithEvents control below, and until it runs
    ''' they are all Nothing. It must therefore run before Apply receives the form and before
    ''' ApplyStartupSettings reads or changes any control. Apply also runs before the startup
    ''' settings, so anything both steps touch ends up with the value ApplyStartupSettings sets.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ProtectedInstanceHolder049.Apply(Me, AppResources.Aktif)
        ApplyStartupSettings()
    End Sub

    ''' <summary>
    ''' This is Nothing, not an empty string, until it is assigned.
    ''' </summary>
    Dim _contactAddress As String
    ''' <summary>
    ''' This holds DateTime.MinValue until something assigns it. Code comparing against it must
    ''' treat that value as "no activity recorded yet", not as a real time.
    ''' </summary>
    Dim _lastActivity As DateTime

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to this field. Assigning a different object to it moves
    ''' those handlers to the new object and unhooks the old one. Renaming it breaks every Handles
    ''' clause that names it. Child forms become tabs only when their MdiParent is this form and the
    ''' manager's MdiParent is set to it as well.
    ''' </summary>
    Friend WithEvents _xtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents _statusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents _statusKullanici As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _statusFirma As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _statusSql As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _ribbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents _mnYapDenFoto As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _mnYapDenYDS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageCategory3 As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents _ribbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _barButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageSantiye As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _ribbonPageYDS As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroupYDSGiris As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _ribbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroupAyarlar As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _mnPersonelYds As DevExpress.XtraBars.BarListItem
    Friend WithEvents _mnYDSIslemGecmisi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _lblBilgisayarAdi As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _barButtonItem9 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageCategoryYazilim As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents _ribbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem10 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem11 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem3 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPagePersonel As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageHakedis As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _ribbonPageListeler As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem6 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemDagitimlaGelenSantiyeler As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemSozlesmeBekleyen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemDusenIsler As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPage10 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem13 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageAraclar As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroupTaslaklar As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _cmdTeamviewer As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A repository item only holds editor settings. It shows nothing until a BarEditItem's Edit
    ''' points to it, and one item can serve several BarEditItems at once.
    ''' </summary>
    Friend WithEvents _repositoryTxtSantiyeler As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents _repositoryItemSearchLookUpEditYibf As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _barEditItem3 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents _repositoryItemSearchLookUpPersonelAc As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents _repositoryItemSearchLookUpEdit2View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _ribbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents _gridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents _gridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The chosen value is read through EditValue, which is Nothing until the user picks something.
    ''' </summary>
    Friend WithEvents _txtYibf As DevExpress.XtraBars.BarEditItem
    Friend WithEvents _repositoryItemUydsYibfAc As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents _repositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _barEditItemHizliMenu As DevExpress.XtraBars.BarEditItem
    Friend WithEvents _repositoryItemHizliMenu As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents _barButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem19 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemCariHareketler As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemBanka As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemEkBilgi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemNotListesi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemYazismalar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemGorevler As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem23 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemListImalat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem25 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemRolListesi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemKullaniciListesi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroup1Yonetim As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItemAylikRapor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroupAylikSeviye As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _ribbonPageGroupUYDSListeleme As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Unlike the other fields, this type is not fully qualified. It resolves through project-level
    ''' imports. Importing System.Timers or System.Threading next to System.Windows.Forms makes the
    ''' name ambiguous and stops the build. System.Windows.Forms.Timer raises Tick on the UI thread,
    ''' but the other two Timer types do not.
    ''' </summary>
    Friend WithEvents _timerMobil As Timer
    Friend WithEvents _mnYapDen2000Aktarim As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _alertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents _barButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroupYapDen2000Aktarim As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItemSantiyeKontrolleri As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageYapDen2000 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _barButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonYeniListe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents _repositoryItemButtonEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
    Friend WithEvents _barButtonItemVeriguncelleme As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemDagitimSozlesme As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemTumSozlesme As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroupSozlesme As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' This gallery item and the skin gallery below change the application-wide default look and
    ''' feel. A choice here affects every open form, not just this window.
    ''' </summary>
    Friend WithEvents _skinPaletteRibbonGalleryBarItem1 As DevExpress.XtraBars.SkinPaletteRibbonGalleryBarItem
    Friend WithEvents _skinRibbonGalleryBarItem1 As DevExpress.XtraBars.SkinRibbonGalleryBarItem
    Friend WithEvents _barButtonItemDevirSeviyeTespit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barEditItemSantiyeHizliErisim As DevExpress.XtraBars.BarEditItem
    Friend WithEvents _repositoryItemSantiyeHizliMenu1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents _gridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _quickAccessGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem32 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemYardim As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _helpPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _barButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _galleryDropDown As DevExpress.XtraBars.Ribbon.GalleryDropDown
    Friend WithEvents _mnGalleryTip As DevExpress.XtraBars.Ribbon.GalleryDropDown
    Friend WithEvents _currentSitesButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _firstPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem38 As DevExpress.XtraBars.BarButtonItem
End Class
