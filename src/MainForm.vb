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
        ' Apply receives a form whose controls already exist, but the alias fields such as
        ' _statusKullanici and _txtYibf are only filled at the end of InitializeComponent, so they
        ' too are set by the time Apply runs.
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
    ''' <summary>
    ''' InitializeComponent fills this strip with UserItem, FirmItem, CodeItem and UserNameItem in
    ''' that order, which is their left-to-right order on screen.
    ''' </summary>
    Friend WithEvents _statusStrip1 As System.Windows.Forms.StatusStrip
    ''' <summary>
    ''' No label is created for this field; InitializeComponent points it at the UserItem object, so
    ''' both names refer to one label and Handles clauses on either name react to the same events.
    ''' _statusFirma and FirmItem, _statusSql and CodeItem, and _lblBilgisayarAdi and UserNameItem
    ''' are paired the same way.
    ''' </summary>
    Friend WithEvents _statusKullanici As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents UserItem As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _statusFirma As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents FirmItem As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents _statusSql As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents CodeItem As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' This is the MainRibbon object under a second name, assigned only near the end of
    ''' InitializeComponent.
    ''' </summary>
    Friend WithEvents _ribbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    ''' <summary>
    ''' InitializeComponent creates this first because every NewEditItem call adds to
    ''' MainRibbon.RepositoryItems; creating it later would make those calls fail on a Nothing
    ''' reference.
    ''' </summary>
    Friend WithEvents MainRibbon As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents _mnYapDenFoto As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Linked first in the YDS Giriş group; a click runs OpenMainPage.
    ''' </summary>
    Friend WithEvents _mnYapDenYDS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageCategory3 As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents RibbonPage2 As DevExpress.XtraBars.Ribbon.RibbonPage
    ''' <summary>
    ''' RibbonPage1 and RibbonPage2 receive no groups in InitializeComponent and come first in the
    ''' Pages order, ahead of Şantiye.
    ''' </summary>
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    ''' <summary>
    ''' Last link in the Listeler group; a click runs OpenNewRecordItemClick.
    ''' </summary>
    Friend WithEvents _barButtonItem1 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Third page in the ribbon; its only group is _ribbonPageGroup2.
    ''' </summary>
    Friend WithEvents _ribbonPageSantiye As DevExpress.XtraBars.Ribbon.RibbonPage
    ''' <summary>
    ''' Its first link is the site quick access editor (SessionEditor), followed by five buttons;
    ''' link order is display order.
    ''' </summary>
    Friend WithEvents _ribbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Holds YDS Giriş, then UYDS Listeleme, in the order AddRange gives them.
    ''' </summary>
    Friend WithEvents _ribbonPageYDS As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroupYDSGiris As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _ribbonPageGroup3 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A click runs NavigateToBlankPage; _barButtonItem5 beside it runs NavigateToInboxPage.
    ''' </summary>
    Friend WithEvents _barButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem5 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Second group on the Araçlar page after Taslaklar; it mixes plain buttons with the
    ''' AnnouncementItem check item.
    ''' </summary>
    Friend WithEvents _ribbonPageGroupAyarlar As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Same object as BarFilterList.
    ''' </summary>
    Friend WithEvents _mnPersonelYds As DevExpress.XtraBars.BarListItem
    ''' <summary>
    ''' InitializeComponent also stores this object in NewsList and _mnPersonelYds, so three fields
    ''' name one list item. Its ListItemClick goes to SplitListItemClick.
    ''' </summary>
    Friend WithEvents BarFilterList As DevExpress.XtraBars.BarListItem
    Friend WithEvents _mnYDSIslemGecmisi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _lblBilgisayarAdi As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents UserNameItem As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' A click runs NavigateToReportsPage.
    ''' </summary>
    Friend WithEvents _barButtonItem9 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Same object as StartupPanel.
    ''' </summary>
    Friend WithEvents _ribbonPageCategoryYazilim As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    ''' <summary>
    ''' Created with Visible = False and added to PageCategories; InitializeComponent puts no page
    ''' into it.
    ''' </summary>
    Friend WithEvents StartupPanel As DevExpress.XtraBars.Ribbon.RibbonPageCategory
    Friend WithEvents _ribbonPage6 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroup5 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A click runs NavigateToSettingsPage; _barButtonItem10 opens the start page through
    ''' OpenStartPage.
    ''' </summary>
    Friend WithEvents _barButtonItem7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem10 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Linked first in the Ayarlar group; a click runs OpenDataEntryItemClick.
    ''' </summary>
    Friend WithEvents _barButtonItem8 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroup6 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem11 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' _barButtonItem2 and _barButtonItem3 sit in the Personel group and run OpenDocumentItemClick
    ''' and OpenAlternateDocumentClick respectively.
    ''' </summary>
    Friend WithEvents _barButtonItem2 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem3 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Holds only _ribbonPageGroup10; Hakediş and Listeler follow it, each with a single group.
    ''' </summary>
    Friend WithEvents _ribbonPagePersonel As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageHakedis As DevExpress.XtraBars.Ribbon.RibbonPage
    ''' <summary>
    ''' Starts with the Personel Aç editor and the list item, then four buttons, ending with Aylık
    ''' Rapor.
    ''' </summary>
    Friend WithEvents _ribbonPageGroup10 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _ribbonPageListeler As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroup11 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem6 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The three Listeler buttons run OpenSummaryItemClick, OpenDetailItemClick and
    ''' OpenDetailItemClick2 in turn.
    ''' </summary>
    Friend WithEvents _barButtonItemDagitimlaGelenSantiyeler As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemSozlesmeBekleyen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemDusenIsler As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPage10 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroup12 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' The only link in the Taslaklar group, added with ItemLinks.Add directly rather than through
    ''' AddLinks.
    ''' </summary>
    Friend WithEvents _barButtonItem12 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem13 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Placed second to last in Pages, just before the Yardım page.
    ''' </summary>
    Friend WithEvents _ribbonPageAraclar As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _ribbonPageGroupTaslaklar As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A click runs LaunchExternalProgram, a different handler from LaunchExternalAppClick on
    ''' ExternalAppPathItem.
    ''' </summary>
    Friend WithEvents _cmdTeamviewer As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A repository item only holds editor settings. It shows nothing until a BarEditItem's Edit
    ''' points to it, and one item can serve several BarEditItems at once.
    ''' </summary>
    Friend WithEvents _repositoryTxtSantiyeler As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents _repositoryItemSearchLookUpEditYibf As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' A BarEditItem captioned "Personel Aç" whose editor is UserLookup.
    ''' </summary>
    Friend WithEvents _barEditItem3 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents _repositoryItemSearchLookUpPersonelAc As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    ''' <summary>
    ''' NewEditItem registers this in MainRibbon.RepositoryItems;
    ''' _repositoryItemSearchLookUpPersonelAc names the same object.
    ''' </summary>
    Friend WithEvents UserLookup As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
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
    ''' <summary>
    ''' Every change of its EditValue runs RunStartupTask, whether the user picks a row or code
    ''' assigns the value; _txtYibf names the same item.
    ''' </summary>
    Friend WithEvents StartupEditor As DevExpress.XtraBars.BarEditItem
    Friend WithEvents _repositoryItemUydsYibfAc As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    ''' <summary>
    ''' Editor for StartupEditor; _repositoryItemUydsYibfAc is the same object.
    ''' </summary>
    Friend WithEvents IdentityLookup As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents _repositoryItemSearchLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _barEditItemHizliMenu As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' Its EditValueChanged runs ApplyConfiguredFlags; _barEditItemHizliMenu names the same item.
    ''' </summary>
    Friend WithEvents FlagsEditor As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' InitializeComponent adds no entries to this combo box.
    ''' </summary>
    Friend WithEvents _repositoryItemHizliMenu As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents _barButtonItem14 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem15 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem16 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem18 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem19 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' _barButtonItemCariHareketler and _barButtonItemBanka open account movements and the bank
    ''' list through their own handlers.
    ''' </summary>
    Friend WithEvents _barButtonItemCariHareketler As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemBanka As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The only group on the Hakediş page.
    ''' </summary>
    Friend WithEvents _ribbonPageGroup13 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' First link in the Hakediş group; a click runs OpenDashboardItemClick.
    ''' </summary>
    Friend WithEvents _barButtonItem20 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemEkBilgi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemNotListesi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemYazismalar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemGorevler As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem23 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Its handler is OpenChildItemClick(Of ProductionReportForm). One generic method serves
    ''' several buttons, each closed over its own form type, so the type argument alone decides
    ''' which child form opens.
    ''' </summary>
    Friend WithEvents _barButtonItemListImalat As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem25 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Uses the same generic handler with RoleManagementForm; the user list button next to it
    ''' passes UserManagementForm.
    ''' </summary>
    Friend WithEvents _barButtonItemRolListesi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItemKullaniciListesi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroup1Yonetim As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Uses the same generic handler with PersonnelSignatureForm, not a report type.
    ''' </summary>
    Friend WithEvents _barButtonItemAylikRapor As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroupAylikSeviye As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Holds only the YİBF and Hızlı Menü editors, after YDS Giriş on the YDS page.
    ''' </summary>
    Friend WithEvents _ribbonPageGroupUYDSListeleme As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Unlike the other fields, this type is not fully qualified. It resolves through project-level
    ''' imports. Importing System.Timers or System.Threading next to System.Windows.Forms makes the
    ''' name ambiguous and stops the build. System.Windows.Forms.Timer raises Tick on the UI thread,
    ''' but the other two Timer types do not.
    ''' </summary>
    Friend WithEvents _timerMobil As Timer
    ''' <summary>
    ''' It is built with the Timer(IContainer) constructor, which belongs to the Windows Forms
    ''' timer, and joins _components. InitializeComponent sets neither Enabled nor Interval, so Tick
    ''' fires only once other code starts it; _timerMobil names the same timer.
    ''' </summary>
    Friend WithEvents IdleTimer As Timer
    Friend WithEvents _mnYapDen2000Aktarim As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Created inside _components; no alert settings are applied here.
    ''' </summary>
    Friend WithEvents AlertControl1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents _barButtonItem21 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem22 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroupYapDen2000Aktarim As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Opens ReportForm3 through the generic child-form handler.
    ''' </summary>
    Friend WithEvents _barButtonItemSantiyeKontrolleri As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem26 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroup8 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem27 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem28 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem29 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageYapDen2000 As DevExpress.XtraBars.Ribbon.RibbonPage
    ''' <summary>
    ''' Sits in LayoutControl2 after Yeni Liste; a click runs OpenFilterDialogItemClick.
    ''' </summary>
    Friend WithEvents _barButtonItem30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonYeniListe As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barEditItem1 As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' NewEditItem takes no handler, so ItemClick is hooked to LaunchExternalAppClick with a
    ''' separate AddHandler; _barEditItem1 names the same item.
    ''' </summary>
    Friend WithEvents ExternalAppPathItem As DevExpress.XtraBars.BarEditItem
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
    ''' <summary>
    ''' EditValueChanged runs CheckAndOpenSession; SiteQuickAccessEdit and
    ''' _barEditItemSantiyeHizliErisim also refer to this item.
    ''' </summary>
    Friend WithEvents SessionEditor As DevExpress.XtraBars.BarEditItem
    ''' <summary>
    ''' Also stored in SiteQuickMenuEdit, so changes through either name reach the one editor.
    ''' </summary>
    Friend WithEvents _repositoryItemSantiyeHizliMenu1 As DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit
    Friend WithEvents _gridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents _quickAccessGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem24 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem31 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem32 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A click runs EmptyItemClick; InitializeComponent also stores this button in HelpButton.
    ''' </summary>
    Friend WithEvents _barButtonItemYardim As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem33 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem34 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _ribbonPageGroup14 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Captioned "Yardım", it comes last in Pages and is also stored in HelpPage; no group is added
    ''' to it here.
    ''' </summary>
    Friend WithEvents RibbonPageMain As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents _barButtonItem35 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _galleryDropDown As DevExpress.XtraBars.Ribbon.GalleryDropDown
    Friend WithEvents _mnGalleryTip As DevExpress.XtraBars.Ribbon.GalleryDropDown
    Friend WithEvents _currentSitesButton As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem36 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _barButtonItem37 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents _firstPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents _barButtonItem38 As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Its only group is LayoutControl2; RibbonPage4 gets none.
    ''' </summary>
    Friend WithEvents RibbonPage3 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPage4 As DevExpress.XtraBars.Ribbon.RibbonPage
    ''' <summary>
    ''' Despite the name this is a ribbon page group, holding the five status buttons, Yeni Liste,
    ''' _barButtonItem30 and ExternalAppPathItem.
    ''' </summary>
    Friend WithEvents LayoutControl2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents NoticePanel As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MenuGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents MenuGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' Being a check item, a click toggles its Checked state; InitializeComponent attaches no
    ''' handler to it.
    ''' </summary>
    Friend WithEvents AnnouncementItem As DevExpress.XtraBars.BarCheckItem
    ''' <summary>
    ''' Same object as BarFilterList, not a separate list.
    ''' </summary>
    Friend WithEvents NewsList As DevExpress.XtraBars.BarListItem
    ''' <summary>
    ''' All five share OpenStatusItemClick, so that handler can tell them apart only through the
    ''' Item in its event arguments.
    ''' </summary>
    Friend WithEvents BarStatusItem1, BarStatusItem2, BarStatusItem3, BarStatusItem4, BarStatusItem5 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents MLT1, MLT2, MLT3, MLT4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' NewButton receives Nothing for each of these, so none gets an ItemClick handler from
    ''' InitializeComponent, and none is linked into a group there.
    ''' </summary>
    Friend WithEvents SF5, DF6, Ac21, PairMNGBtn, MnkEntegratrBtn, MnkGirisBtn, MnkEntegratrBakimBtn, BagirsakBakimBtn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarBtnSfrIadeIrs, BarBtnSfrIadeTL, BarBtnSfrMail, BarBtnSfrPositioningFast, BarBtnIptListesiGuncelle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarBtnSfrEgitimSayfala, BarBtnSfrEgitimPrd, BarBtnSfrSaeEgitimSayfasi, BarBtnUpdateHatirlaticiBasliyorum, BarBtnStkEkleHosGeldin As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Created with only a Name; InitializeComponent adds no links under it.
    ''' </summary>
    Friend WithEvents BarSubItem3 As DevExpress.XtraBars.BarSubItem

    ''' <summary>
    ''' Follows the form's Name, which InitializeComponent sets to "MainForm", so renaming the form
    ''' changes this value.
    ''' </summary>
    Private ReadOnly Property ModuleName As String
        Get
            Return Name
        End Get
    End Property

    Private Sub InitializeComponent()
        Me.MainRibbon = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me._xtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(_components)
        Me._statusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.UserItem = New System.Windows.Forms.ToolStripStatusLabel()
        Me.FirmItem = New System.Windows.Forms.ToolStripStatusLabel()
        Me.CodeItem = New System.Windows.Forms.ToolStripStatusLabel()
        Me.UserNameItem = New System.Windows.Forms.ToolStripStatusLabel()
        Me.AlertControl1 = New DevExpress.XtraBars.Alerter.AlertControl(_components)
        Me.IdleTimer = New Timer(_components)
        Me.StartupPanel = New DevExpress.XtraBars.Ribbon.RibbonPageCategory() With {.Name = "StartupPanel", .Text = "Yazılım", .Visible = False}
        Me._ribbonPageSantiye = New DevExpress.XtraBars.Ribbon.RibbonPage("Şantiye")
        Me._ribbonPageYDS = New DevExpress.XtraBars.Ribbon.RibbonPage("YDS")
        Me._ribbonPagePersonel = New DevExpress.XtraBars.Ribbon.RibbonPage("Personel")
        Me._ribbonPageHakedis = New DevExpress.XtraBars.Ribbon.RibbonPage("Hakediş")
        Me._ribbonPageListeler = New DevExpress.XtraBars.Ribbon.RibbonPage("Listeler")
        Me._ribbonPageAraclar = New DevExpress.XtraBars.Ribbon.RibbonPage("Araçlar")
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage("RibbonPage1")
        Me.RibbonPage2 = New DevExpress.XtraBars.Ribbon.RibbonPage("RibbonPage2")
        Me.RibbonPage3 = New DevExpress.XtraBars.Ribbon.RibbonPage("RibbonPage3")
        Me.RibbonPage4 = New DevExpress.XtraBars.Ribbon.RibbonPage("RibbonPage4")
        Me.RibbonPageMain = New DevExpress.XtraBars.Ribbon.RibbonPage("Yardım")
        Me._ribbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Şantiye")
        Me._ribbonPageGroupYDSGiris = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("YDS Giriş")
        Me._ribbonPageGroupUYDSListeleme = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("UYDS Listeleme")
        Me._ribbonPageGroup10 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Personel")
        Me._ribbonPageGroup13 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Hakediş")
        Me._ribbonPageGroup11 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Listeler")
        Me._ribbonPageGroupTaslaklar = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Taslaklar")
        Me._ribbonPageGroupAyarlar = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Ayarlar")
        Me.LayoutControl2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("LayoutControl2")
        Me.NoticePanel = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("NoticePanel")
        Me.MenuGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("MenuGroup1")
        Me.MenuGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("MenuGroup2")
        Me.MLT1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("MLT1")
        Me.MLT2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("MLT2")
        Me.MLT3 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("MLT3")
        Me.MLT4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("MLT4")
        Me.UserLookup = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me.IdentityLookup = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me._repositoryItemSantiyeHizliMenu1 = New DevExpress.XtraEditors.Repository.RepositoryItemSearchLookUpEdit()
        Me._repositoryItemHizliMenu = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.SessionEditor = NewEditItem("Şantiye Hızlı Erişim", _repositoryItemSantiyeHizliMenu1)
        Me._barEditItem3 = NewEditItem("Personel Aç", UserLookup)
        Me.StartupEditor = NewEditItem("YİBF", IdentityLookup)
        Me.FlagsEditor = NewEditItem("Hızlı Menü", _repositoryItemHizliMenu)
        Me._repositoryItemButtonEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit()
        Me.ExternalAppPathItem = NewEditItem("Program", _repositoryItemButtonEdit1)
        AddHandler ExternalAppPathItem.ItemClick, AddressOf LaunchExternalAppClick
        Me.AnnouncementItem = New DevExpress.XtraBars.BarCheckItem() With {.Name = "AnnouncementItem", .Caption = "AnnouncementItem"}
        Me.BarFilterList = New DevExpress.XtraBars.BarListItem() With {.Name = "BarFilterList", .Caption = "Personel YDS"}
        Me.NewsList = BarFilterList
        Me.BarSubItem3 = New DevExpress.XtraBars.BarSubItem() With {.Name = "BarSubItem3"}
        Me._barButtonItemListImalat = NewButton("ListImalat", "İmalat Listesi", AddressOf OpenChildItemClick(Of ProductionReportForm))
        Me._barButtonItemEkBilgi = NewButton("EkBilgi", "Ek Bilgi", AddressOf OpenExtraInfoItemClick)
        Me._barButtonItemNotListesi = NewButton("NotListesi", "Not Listesi", AddressOf OpenNotesItemClick)
        Me._barButtonItemYazismalar = NewButton("Yazismalar", "Yazışmalar", AddressOf OpenCorrespondenceItemClick)
        Me._barButtonItemSantiyeKontrolleri = NewButton("SantiyeKontrolleri", "Şantiye Kontrolleri", AddressOf OpenChildItemClick(Of ReportForm3))
        Me._barButtonItemRolListesi = NewButton("RolListesi", "Rol Listesi", AddressOf OpenChildItemClick(Of RoleManagementForm))
        Me._barButtonItemKullaniciListesi = NewButton("KullaniciListesi", "Kullanıcı Listesi", AddressOf OpenChildItemClick(Of UserManagementForm))
        Me._barButtonItemAylikRapor = NewButton("AylikRapor", "Aylık Rapor", AddressOf OpenChildItemClick(Of PersonnelSignatureForm))
        Me._mnYapDenYDS = NewButton("mnYapDenYDS", "YDS", AddressOf OpenMainPage)
        Me._barButtonItem4 = NewButton("barButtonItem4", "barButtonItem4", AddressOf NavigateToBlankPage)
        Me._barButtonItem5 = NewButton("barButtonItem5", "barButtonItem5", AddressOf NavigateToInboxPage)
        Me._barButtonItem9 = NewButton("barButtonItem9", "barButtonItem9", AddressOf NavigateToReportsPage)
        Me._barButtonItem7 = NewButton("barButtonItem7", "barButtonItem7", AddressOf NavigateToSettingsPage)
        Me._barButtonItem10 = NewButton("barButtonItem10", "barButtonItem10", AddressOf OpenStartPage)
        Me._barButtonItem2 = NewButton("barButtonItem2", "barButtonItem2", AddressOf OpenDocumentItemClick)
        Me._barButtonItem3 = NewButton("barButtonItem3", "barButtonItem3", AddressOf OpenAlternateDocumentClick)
        Me._barButtonItem11 = NewButton("barButtonItem11", "barButtonItem11", AddressOf OpenSettingsItemClick)
        Me._barButtonItem20 = NewButton("barButtonItem20", "barButtonItem20", AddressOf OpenDashboardItemClick)
        Me._barButtonItemCariHareketler = NewButton("CariHareketler", "Cari Hareketler", AddressOf OpenAccountMovementsItemClick)
        Me._barButtonItemBanka = NewButton("Banka", "Banka", AddressOf OpenBankListItemClick)
        Me._barButtonItemDagitimlaGelenSantiyeler = NewButton("DagitimlaGelenSantiyeler", "Dağıtımla Gelen Şantiyeler", AddressOf OpenSummaryItemClick)
        Me._barButtonItemSozlesmeBekleyen = NewButton("SozlesmeBekleyen", "Sözleşme Bekleyen", AddressOf OpenDetailItemClick)
        Me._barButtonItemDusenIsler = NewButton("DusenIsler", "Düşen İşler", AddressOf OpenDetailItemClick2)
        Me._barButtonItem1 = NewButton("barButtonItem1", "barButtonItem1", AddressOf OpenNewRecordItemClick)
        Me._barButtonItem12 = NewButton("barButtonItem12", "barButtonItem12", AddressOf OpenDocumentDefinitionsItemClick)
        Me._barButtonItem8 = NewButton("barButtonItem8", "barButtonItem8", AddressOf OpenDataEntryItemClick)
        Me._cmdTeamviewer = NewButton("cmdTeamviewer", "Teamviewer", AddressOf LaunchExternalProgram)
        Me._barButtonItemYardim = NewButton("Yardim", "Yardım", AddressOf EmptyItemClick)
        Me._barButtonYeniListe = NewButton("YeniListe", "Yeni Liste", AddressOf OpenNewItemClick)
        Me._barButtonItem30 = NewButton("barButtonItem30", "barButtonItem30", AddressOf OpenFilterDialogItemClick)
        Me.BarStatusItem1 = NewButton("BarStatusItem1", "BarStatusItem1", AddressOf OpenStatusItemClick)
        Me.BarStatusItem2 = NewButton("BarStatusItem2", "BarStatusItem2", AddressOf OpenStatusItemClick)
        Me.BarStatusItem3 = NewButton("BarStatusItem3", "BarStatusItem3", AddressOf OpenStatusItemClick)
        Me.BarStatusItem4 = NewButton("BarStatusItem4", "BarStatusItem4", AddressOf OpenStatusItemClick)
        Me.BarStatusItem5 = NewButton("BarStatusItem5", "BarStatusItem5", AddressOf OpenStatusItemClick)
        Me.SF5 = NewButton("SF5", "SF5", Nothing)
        Me.DF6 = NewButton("DF6", "DF6", Nothing)
        Me.Ac21 = NewButton("Ac21", "Ac21", Nothing)
        Me.PairMNGBtn = NewButton("PairMNGBtn", "PairMNGBtn", Nothing)
        Me.MnkEntegratrBtn = NewButton("MnkEntegratrBtn", "MnkEntegratrBtn", Nothing)
        Me.MnkGirisBtn = NewButton("MnkGirisBtn", "MnkGirisBtn", Nothing)
        Me.MnkEntegratrBakimBtn = NewButton("MnkEntegratrBakimBtn", "MnkEntegratrBakimBtn", Nothing)
        Me.BagirsakBakimBtn = NewButton("BagirsakBakimBtn", "BagirsakBakimBtn", Nothing)
        Me.BarBtnSfrIadeIrs = NewButton("BarBtnSfrIadeIrs", "BarBtnSfrIadeIrs", Nothing)
        Me.BarBtnSfrIadeTL = NewButton("BarBtnSfrIadeTL", "BarBtnSfrIadeTL", Nothing)
        Me.BarBtnSfrMail = NewButton("BarBtnSfrMail", "BarBtnSfrMail", Nothing)
        Me.BarBtnSfrPositioningFast = NewButton("BarBtnSfrPositioningFast", "BarBtnSfrPositioningFast", Nothing)
        Me.BarBtnIptListesiGuncelle = NewButton("BarBtnIptListesiGuncelle", "BarBtnIptListesiGuncelle", Nothing)
        Me.BarBtnSfrEgitimSayfala = NewButton("BarBtnSfrEgitimSayfala", "BarBtnSfrEgitimSayfala", Nothing)
        Me.BarBtnSfrEgitimPrd = NewButton("BarBtnSfrEgitimPrd", "BarBtnSfrEgitimPrd", Nothing)
        Me.BarBtnSfrSaeEgitimSayfasi = NewButton("BarBtnSfrSaeEgitimSayfasi", "BarBtnSfrSaeEgitimSayfasi", Nothing)
        Me.BarBtnUpdateHatirlaticiBasliyorum = NewButton("BarBtnUpdateHatirlaticiBasliyorum", "BarBtnUpdateHatirlaticiBasliyorum", Nothing)
        Me.BarBtnStkEkleHosGeldin = NewButton("BarBtnStkEkleHosGeldin", "BarBtnStkEkleHosGeldin", Nothing)
        Me.SuspendLayout()
        AddLinks(_ribbonPageGroup2, SessionEditor, _barButtonItemListImalat, _barButtonItemEkBilgi, _barButtonItemNotListesi, _barButtonItemYazismalar, _barButtonItemSantiyeKontrolleri)
        AddLinks(_ribbonPageGroupYDSGiris, _mnYapDenYDS, _barButtonItem4, _barButtonItem5, _barButtonItem9, _barButtonItem7, _barButtonItem10)
        AddLinks(_ribbonPageGroupUYDSListeleme, StartupEditor, FlagsEditor)
        AddLinks(_ribbonPageGroup10, _barEditItem3, BarFilterList, _barButtonItem2, _barButtonItem3, _barButtonItem11, _barButtonItemAylikRapor)
        AddLinks(_ribbonPageGroup13, _barButtonItem20, _barButtonItemCariHareketler, _barButtonItemBanka)
        AddLinks(_ribbonPageGroup11, _barButtonItemDagitimlaGelenSantiyeler, _barButtonItemSozlesmeBekleyen, _barButtonItemDusenIsler, _barButtonItem1)
        Me._ribbonPageGroupTaslaklar.ItemLinks.Add(_barButtonItem12)
        AddLinks(_ribbonPageGroupAyarlar, _barButtonItem8, AnnouncementItem, _cmdTeamviewer, _barButtonItemYardim, _barButtonItemRolListesi, _barButtonItemKullaniciListesi)
        AddLinks(LayoutControl2, BarStatusItem1, BarStatusItem2, BarStatusItem3, BarStatusItem4, BarStatusItem5, _barButtonYeniListe, _barButtonItem30, ExternalAppPathItem)
        Me._ribbonPageSantiye.Groups.Add(_ribbonPageGroup2)
        Me._ribbonPageYDS.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {_ribbonPageGroupYDSGiris, _ribbonPageGroupUYDSListeleme})
        Me._ribbonPagePersonel.Groups.Add(_ribbonPageGroup10)
        Me._ribbonPageHakedis.Groups.Add(_ribbonPageGroup13)
        Me._ribbonPageListeler.Groups.Add(_ribbonPageGroup11)
        Me._ribbonPageAraclar.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {_ribbonPageGroupTaslaklar, _ribbonPageGroupAyarlar})
        Me.RibbonPage3.Groups.Add(LayoutControl2)
        Me.MainRibbon.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {RibbonPage1, RibbonPage2, _ribbonPageSantiye, _ribbonPageYDS, _ribbonPagePersonel, _ribbonPageHakedis, _ribbonPageListeler, RibbonPage3, RibbonPage4, _ribbonPageAraclar, RibbonPageMain})
        Me.MainRibbon.PageCategories.Add(StartupPanel)
        Me._statusStrip1.Items.AddRange(New ToolStripItem() {UserItem, FirmItem, CodeItem, UserNameItem})
        Me._xtraTabbedMdiManager1.MdiParent = Me
        Me.ClientSize = New Size(1024, 700)
        Me.Controls.Add(Me._statusStrip1)
        Me.Controls.Add(Me.MainRibbon)
        Me.Name = "MainForm"
        AddHandler Me.Load, AddressOf HandleFormLoad
        AddHandler Me.FormClosing, AddressOf HandleFormClosing
        AddHandler IdleTimer.Tick, AddressOf OnIdleTimerTick
        AddHandler StartupEditor.EditValueChanged, AddressOf RunStartupTask
        AddHandler SessionEditor.EditValueChanged, AddressOf CheckAndOpenSession
        AddHandler FlagsEditor.EditValueChanged, AddressOf ApplyConfiguredFlags
        AddHandler BarFilterList.ListItemClick, AddressOf SplitListItemClick
        Me.SiteQuickAccessEdit = Me.SessionEditor
        Me.SiteQuickMenuEdit = Me._repositoryItemSantiyeHizliMenu1
        Me.HelpButton = Me._barButtonItemYardim
        Me.HelpPage = Me.RibbonPageMain
        Me._statusKullanici = Me.UserItem
        Me._statusFirma = Me.FirmItem
        Me._statusSql = Me.CodeItem
        Me._ribbonControl1 = Me.MainRibbon
        Me._mnPersonelYds = Me.BarFilterList
        Me._lblBilgisayarAdi = Me.UserNameItem
        Me._ribbonPageCategoryYazilim = Me.StartupPanel
        Me._repositoryItemSearchLookUpPersonelAc = Me.UserLookup
        Me._txtYibf = Me.StartupEditor
        Me._repositoryItemUydsYibfAc = Me.IdentityLookup
        Me._barEditItemHizliMenu = Me.FlagsEditor
        Me._timerMobil = Me.IdleTimer
        Me._barEditItem1 = Me.ExternalAppPathItem
        Me._barEditItemSantiyeHizliErisim = Me.SessionEditor
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub

    ''' <summary>
    ''' Each call builds a new, unlinked button; callers place it through AddLinks or ItemLinks.Add.
    ''' </summary>
    Private Function NewButton(name As String, caption As String, handler As DevExpress.XtraBars.ItemClickEventHandler) As DevExpress.XtraBars.BarButtonItem
        Dim item As New DevExpress.XtraBars.BarButtonItem() With {.Name = name, .Caption = caption}
        ' With Nothing, as for SF5, no handler is attached and the button does nothing on click
        ' unless a Handles clause or later AddHandler supplies one.
        If handler IsNot Nothing Then AddHandler item.ItemClick, handler
        Return item
    End Function

    ''' <summary>
    ''' Links are appended in argument order, so AddLinks(g, a, b) shows a before b; an item can be
    ''' linked into more than one group, and no items leaves the group unchanged.
    ''' </summary>
    Private Sub AddLinks(group As DevExpress.XtraBars.Ribbon.RibbonPageGroup, ParamArray items As DevExpress.XtraBars.BarItem())
        For Each item As DevExpress.XtraBars.BarItem In items
            group.ItemLinks.Add(item)
        Next
    End Sub

    ''' <summary>
    ''' Registers the editor with MainRibbon before building the item, so MainRibbon must already
    ''' exist; every item gets EditWidth 150 and, unlike NewButton, no Name.
    ''' </summary>
    Private Function NewEditItem(caption As String, edit As DevExpress.XtraEditors.Repository.RepositoryItem) As DevExpress.XtraBars.BarEditItem
        MainRibbon.RepositoryItems.Add(edit)
        Return New DevExpress.XtraBars.BarEditItem() With {.Caption = caption, .Edit = edit, .EditWidth = 150}
    End Function

    Private Sub SyncGalleryItems(names As String())
        Throw New NotSupportedException("MainForm.SyncGalleryItems: what it does with the gallery item names is not in the program's source.")
    End Sub

    ''' <summary>
    ''' The Tick runs on the UI thread, so the form stays unresponsive until SyncWithMobileService
    ''' returns, and no second tick starts meanwhile unless the call pumps messages.
    ''' </summary>
    Private Sub OnIdleTimerTick(sender As Object, e As EventArgs)
        SiteNoteSync.SyncWithMobileService(Me)
    End Sub
End Class
