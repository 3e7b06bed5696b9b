' Saves and restores the form's layout under a key built from the form text and _selectedId, and
' builds context-menu entries at run time. AddMenuEntry creates either a sub-menu or a button,
' registers it with BarManager1, and also places it on QuickRadialMenu or under a given parent
' sub-menu. Button clicks are routed by comparing the parent's caption with btn_ekle_menu and
' btn_ekle_sube.
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports System.Data.SqlClient
Imports System.Drawing

Partial Public NotInheritable Class ComponentHostForm
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Active Page Kayıt ve Çağır Yönetimi"

    Friend WithEvents ResultGrid As DevExpress.XtraGrid.Views.Grid.GridView
    Friend CellEditor As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Private Sub HandleFormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs)
        ' The layout key must match the one HandleFormShown loads; for example, text "Stok" with
        ' _selectedId "7" gives "Stok7". The second flag needs both an active ribbon page category
        ' and xml_tema "1".
        YDU_LAYOUT_SAVE(Me.Text & _selectedId, (RibbonControl1.ActivePageCategory IsNot Nothing AndAlso My.Settings.xml_tema = "1"), My.Settings.xml_tema = "0")
    End Sub

    Private Sub HandleFormShown(ByVal sender As Object, ByVal e As System.EventArgs)
        YDU_LAYOUT_LOAD(Me.Text & _selectedId, (RibbonControl1.ActivePageCategory IsNot Nothing AndAlso My.Settings.xml_tema = "1"), My.Settings.xml_tema = "0")
    End Sub
#End Region


#Region "Ribbon - MenuButtonItem Yönetimi"
    Friend Shadows ContextMenu As DevExpress.XtraBars.PopupMenu
    Friend QuickRadialMenu As DevExpress.XtraBars.Ribbon.RadialMenu
    Friend WithEvents ShowItemButton As DevExpress.XtraBars.BarButtonItem
#End Region


#Region "RibbonMenüParametreler"
    ''' <summary>
    ''' Returns the new BarSubItem or BarButtonItem; any exception is swallowed, so the caller
    ''' receives Nothing.
    ''' </summary>
    Private Function AddMenuEntry(PopupMenu1 As PopupMenu, menuadi As String, altmenuler As String, menu_kodu As String, Optional dah_once_olan As BarSubItem = Nothing, Optional imaj As Boolean = True, Optional yeni_ekleme As Boolean = False, Optional der_image As Image = Nothing) As Object
        Dim btn2 As BarButtonItem
        Dim bc21 As BarSubItem
        Dim link2 As BarItemLink
        Try
            BarManager1.BeginUpdate()
            ' A sub-menu gets no click handler and ignores dah_once_olan and imaj; it always goes
            ' on the radial menu.
            If yeni_ekleme Then


                bc21 = New BarSubItem()
                link2 = ContextMenu.AddItem(bc21)
                bc21.Caption = altmenuler
                bc21.Tag = menuadi
                bc21.Name = menu_kodu
                BarManager1.Items.Add(bc21)
                BarManager1.EndUpdate()
                bc21.ImageOptions.Image = der_image
                QuickRadialMenu.BeginUpdate()
                QuickRadialMenu.AddItem(bc21)
                QuickRadialMenu.EndUpdate()
                Return bc21
            Else


                ' The constructor uses menuadi as a temporary caption, then altmenuler replaces
                ' it. menuadi stays in Tag and menu_kodu in Name.
                btn2 = New BarButtonItem(BarManager1, menuadi)
                link2 = ContextMenu.AddItem(btn2)
                btn2.Caption = altmenuler
                btn2.Tag = menuadi
                btn2.Name = menu_kodu
                BarManager1.Items.Add(btn2)
                BarManager1.EndUpdate()
                If der_image Is Nothing Then
                    btn2.ImageOptions.Image = CType(IIf(imaj, AppResources.Word_2_icon, AppResources.Excel_2_icon), Image)
                Else
                    btn2.ImageOptions.Image = der_image
                End If



                ' Without a parent, the button goes only on the radial menu and gets no click
                ' handler here.
                If dah_once_olan Is Nothing Then

                    QuickRadialMenu.BeginUpdate()
                    Dim link1 As BarItemLink = QuickRadialMenu.AddItem(btn2)
                    QuickRadialMenu.EndUpdate()


                Else
                    Dim link1 As BarItemLink = dah_once_olan.AddItem(btn2)
                    Dim menuadi2 = dah_once_olan.Caption
                    ' Only a parent captioned like btn_ekle_sube routes clicks to OnItemClicked;
                    ' every other parent uses OpenSelectedRecord.
                    If menuadi2 = btn_ekle_menu.Caption Then
                        AddHandler btn2.ItemClick, AddressOf OpenSelectedRecord

                    ElseIf menuadi2 = btn_ekle_sube.Caption Then
                        AddHandler btn2.ItemClick, AddressOf OnItemClicked
                    Else
                        AddHandler btn2.ItemClick, AddressOf OpenSelectedRecord
                    End If
                End If
                Return btn2
            End If
        Catch ex As Exception
        End Try

    End Function
#End Region

End Class
