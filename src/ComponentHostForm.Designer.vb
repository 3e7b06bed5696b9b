Partial Public NotInheritable Class ComponentHostForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private _components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso (_components IsNot Nothing) Then
                _components.Dispose()
            End If
            MyBase.Dispose(disposing)
        Catch e As Exception
            ErrorReporter.HandleFormError(e, Me, disposing)
            Throw
        End Try
    End Sub

    Friend WithEvents GroupControl1, GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnExport, btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DateEdit1, DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1, RepositoryItemGridLookUpEdit1View As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents BarDockControl1, BarDockControl2, BarDockControl3, BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarSubItem1, BarSubItem2, BarSubItem3 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarButtonItem1, BarButtonItem2, BarButtonItem3, BarButtonItem4, BarButtonItem5, BarButtonItem6, BarButtonItem7, BarButtonItem8, BarButtonItem9, BarButtonItem10, BarButtonItem11, BarButtonItem12, BarButtonItem13, BarButtonItem14, BarButtonItem15, BarButtonItem16, BarButtonItem17 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemGridLookUpEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemGridLookUpEdit
    Friend WithEvents RepositoryItemEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents PopupMenu2 As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents BarItem_Kaydet, BarItem_Düzenle, BarItem_Sil, BarItem_Birleştir, BarItem_Yazdırma_Listesi, BarItem_Fiş_Bas, BarItem_Kapat, BarItem_Tablolar_Arası_Aktar, BarItem_Temizle, BarItem_Yedekleri_Listele, BarItem_Kategori_Toplu_Güncelle, BarItem_Üretici_Toplu_Güncelle, BarItem_DövizliBirim_Toplu_Güncelle, BarItem_PazaryeriSatisTuru_Toplu_Güncelle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Private PeriodEdit As Control
    Private PeriodLabel As DevExpress.XtraEditors.LabelControl
    Private TitleLabel As DevExpress.XtraEditors.GroupControl
    Private ExportPopupMenu, HostComponent, SplashScreenManager1, GridPopupMenu As DevExpress.XtraBars.PopupMenu
    Private ExportSubItem, ExportBarItem, btn_ekle_menu, btn_ekle_sube As DevExpress.XtraBars.BarSubItem
    Private Sec_gridView1, AccountGroupView, FormContext As DevExpress.XtraGrid.Views.Grid.GridView

    Private Sub JoinControls()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.BarItem_Kaydet = New DevExpress.XtraBars.BarButtonItem()
        Me.BarItem_Düzenle = New DevExpress.XtraBars.BarButtonItem()
        Me.BarItem_Sil = New DevExpress.XtraBars.BarButtonItem()
        Me.BarItem_Birleştir = New DevExpress.XtraBars.BarButtonItem()
        Me.BarItem_Yazdırma_Listesi = New DevExpress.XtraBars.BarButtonItem()
        Me.BarItem_Fiş_Bas = New DevExpress.XtraBars.BarButtonItem()
        Me.BarItem_Kapat = New DevExpress.XtraBars.BarButtonItem()
        Me.BarItem_Tablolar_Arası_Aktar = New DevExpress.XtraBars.BarButtonItem()
        Me.BarItem_Temizle = New DevExpress.XtraBars.BarButtonItem()
        Me.BarItem_Yedekleri_Listele = New DevExpress.XtraBars.BarButtonItem()
        Me.BarItem_Kategori_Toplu_Güncelle = New DevExpress.XtraBars.BarButtonItem()
        Me.BarItem_Üretici_Toplu_Güncelle = New DevExpress.XtraBars.BarButtonItem()
        Me.BarItem_DövizliBirim_Toplu_Güncelle = New DevExpress.XtraBars.BarButtonItem()
        Me.BarItem_PazaryeriSatisTuru_Toplu_Güncelle = New DevExpress.XtraBars.BarButtonItem()
        Me.StartDateEdit = Me.DateEdit1
        Me.EndDateEdit = Me.DateEdit2
        Me.FilterGroup = Me.GroupControl1
        Me.PeriodEdit = Me.GroupControl1
        Me.PeriodLabel = Me.LabelControl1
        Me.TitleLabel = Me.GroupControl2
        Me.ContextMenu = Me.PopupMenu1
        Me.QuickRadialMenu = Me.PopupMenu2
        Me.ExportPopupMenu = Me.PopupMenu1
        Me.HostComponent = Me.PopupMenu2
        Me.SplashScreenManager1 = Me.PopupMenu2
        Me.GridPopupMenu = Me.PopupMenu2
        Me.btn_ekle_menu = Me.BarSubItem1
        Me.btn_ekle_sube = Me.BarSubItem2
        Me.ExportSubItem = Me.BarSubItem3
        Me.ExportBarItem = Me.BarSubItem3
        Me.Sec_gridView1 = Me.GridView1
        Me.AccountGroupView = Me.GridView1
        Me.FormContext = Me.GridView1
        Me.ResultGrid = Me.GridView1
        Me.CellEditor = Me.RepositoryItemEdit1
        AddHandler Me.btnExport.Click, AddressOf Me.OnExportClick
        AddHandler Me.Shown, AddressOf Me.HandleFormShown
        AddHandler Me.FormClosing, AddressOf Me.HandleFormClosing
        AddHandler Me.btnRefresh.Click, AddressOf Me.OnRefreshGridClick
        AddHandler Me.BarButtonItem1.ItemClick, AddressOf Me.OnCreateItemClick
        AddHandler Me.BarButtonItem2.ItemClick, AddressOf Me.OnOpenItemClick
        For Each item As DevExpress.XtraBars.BarButtonItem In New DevExpress.XtraBars.BarButtonItem() {BarButtonItem3, BarButtonItem4, BarButtonItem5, BarButtonItem6, BarButtonItem7, BarButtonItem8, BarButtonItem9, BarButtonItem10, BarButtonItem11, BarButtonItem12, BarButtonItem13, BarButtonItem14, BarButtonItem15, BarButtonItem16}
            AddHandler item.ItemClick, AddressOf Me.OnItemClicked
        Next
        AddHandler Me.BarButtonItem17.ItemClick, AddressOf Me.RunSingleStep
        AddHandler Me.GridView1.DoubleClick, AddressOf Me.RunStepAction
        AddHandler Me.GridView1.PopupMenuShowing, AddressOf Me.OnPopupMenuShowing
    End Sub

    Private Sub LoadGridData()
        Throw New NotSupportedException("ComponentHostForm.LoadGridData: the query that loads the grid from _dataSourceName between StartDateEdit and EndDateEdit is not part of the source.")
    End Sub

    Private Sub YDU_LAYOUT_SAVE(key As String, ribbon As Boolean, xml As Boolean)
        AccessChecker.Check(GridView1, key, False, True)
    End Sub

    Private Sub YDU_LAYOUT_LOAD(key As String, ribbon As Boolean, xml As Boolean)
        AccessChecker.Check(GridView1, key, True, False)
    End Sub

End Class
