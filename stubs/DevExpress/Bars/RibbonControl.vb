' Stands in for DevExpress.XtraBars.Ribbon.RibbonControl (DevExpress): its pages are menus of a MenuStrip, each
' listing its groups and item links; a click raises the item's ItemClick and the ribbon's.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonControl
        Inherits Control
        Implements ISupportInitialize

        Private ReadOnly _menu As New MenuStrip() With {.Dock = DockStyle.Top}

        Public Event ItemClick As ItemClickEventHandler
        Public Event SelectedPageChanged As EventHandler

        Public Sub New()
            Controls.Add(_menu)
            Dock = DockStyle.Top
            AddHandler Pages.Changed, AddressOf OnPagesChanged
            AddHandler PageCategories.Changed, AddressOf OnPagesChanged
        End Sub

        Public ReadOnly Property Items As New BarItems(Nothing)
        Public ReadOnly Property Pages As New BarCollection(Of RibbonPage)
        Public ReadOnly Property PageCategories As New BarCollection(Of RibbonPageCategory)
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem() With {.Visibility = BarItemVisibility.Never}
        Public ReadOnly Property RepositoryItems As New DevExpress.XtraEditors.Repository.RepositoryItemCollection
        Public Property MaxItemId As Integer

        Private _selected As RibbonPage

        Public Property SelectedPage As RibbonPage
            Get
                Return _selected
            End Get
            Set(value As RibbonPage)
                If value Is _selected Then Return
                _selected = value
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public ReadOnly Property ActivePageCategory As RibbonPageCategory
            Get
                Return PageCategories.FirstOrDefault(Function(c) c.Pages.Contains(_selected))
            End Get
        End Property

        Protected Overrides Sub SetBoundsCore(x As Integer, y As Integer, width As Integer, height As Integer, specified As BoundsSpecified)
            MyBase.SetBoundsCore(x, y, width, If(_menu Is Nothing, height, _menu.Height), specified)
        End Sub

        Private Sub OnPagesChanged(sender As Object, e As EventArgs)
            RefreshPages()
        End Sub

        Friend Sub RefreshPages()
            _menu.Items.Clear()
            Dim all As New List(Of RibbonPage)(Pages)
            For Each category As RibbonPageCategory In PageCategories
                category.Ribbon = Me
                If category.Visible Then all.AddRange(category.Pages)
            Next
            For Each page As RibbonPage In all
                page.Ribbon = Me
                If Not page.Visible Then Continue For
                Dim header As New ToolStripMenuItem(page.Text) With {.Name = page.Name}
                header.DropDownItems.Add("")
                Dim shown As RibbonPage = page
                AddHandler header.DropDownOpening, Sub() FillPage(header, shown)
                _menu.Items.Add(header)
            Next
            If _selected Is Nothing AndAlso all.Count > 0 Then SelectedPage = all(0)
        End Sub

        Private Sub FillPage(header As ToolStripMenuItem, page As RibbonPage)
            SelectedPage = page
            header.DropDownItems.Clear()
            For Each group As RibbonPageGroup In page.Groups
                If Not group.Visible Then Continue For
                If header.DropDownItems.Count > 0 Then header.DropDownItems.Add(New ToolStripSeparator())
                If group.Text <> "" Then header.DropDownItems.Add(New ToolStripLabel(group.Text))
                BarMenus.Fill(header.DropDownItems, group.ItemLinks, AddressOf ClickItem)
            Next
        End Sub

        Private Sub ClickItem(item As BarItem, link As BarItemLink)
            item.OnClick(link)
            RaiseEvent ItemClick(Me, New ItemClickEventArgs(item, link))
        End Sub

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
