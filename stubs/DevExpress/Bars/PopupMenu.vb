' Stands in for DevExpress.XtraBars.PopupMenu (DevExpress): shows its item links as a context menu at a point.
Namespace DevExpress.XtraBars
    Public Class PopupMenu
        Inherits Component
        Implements ISupportInitialize

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private _strip As ContextMenuStrip

        Public Event BeforePopup As CancelEventHandler
        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler

        Public Sub New()
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub

        Public Sub New(container As IContainer)
            Me.New()
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        Public Sub New(manager As BarManager)
            Me.New()
            Me.Manager = manager
        End Sub

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo
        Public Property Manager As BarManager
        Public Property Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl
        Public Property Name As String = ""
        Public Property MenuCaption As String = ""
        Public Property ShowCaption As Boolean
        Public Property DrawMenuSideStrip As DevExpress.Utils.DefaultBoolean = DevExpress.Utils.DefaultBoolean.Default

        Public ReadOnly Property Visible As Boolean
            Get
                Return _strip IsNot Nothing AndAlso _strip.Visible
            End Get
        End Property

        Public Function AddItem(item As BarItem) As BarItemLink
            Return ItemLinks.Add(item)
        End Function

        Public Sub AddItems(items As BarItem())
            For Each item As BarItem In items
                ItemLinks.Add(item)
            Next
        End Sub

        Public Sub ClearLinks()
            ItemLinks.Clear()
        End Sub

        Public Sub ShowPopup(manager As BarManager, position As Point)
            Me.Manager = manager
            ShowPopup(position)
        End Sub

        Public Sub ShowPopup(position As Point)
            Dim cancel As New CancelEventArgs()
            RaiseEvent BeforePopup(Me, cancel)
            If cancel.Cancel Then Return
            HidePopup()
            _strip = New ContextMenuStrip()
            If ShowCaption AndAlso MenuCaption <> "" Then _strip.Items.Add(New ToolStripLabel(MenuCaption))
            BarMenus.Fill(_strip.Items, ItemLinks, Sub(item, link) item.OnClick(link))
            AddHandler _strip.Closed, Sub() RaiseEvent CloseUp(Me, EventArgs.Empty)
            _strip.Show(position)
            RaiseEvent Popup(Me, EventArgs.Empty)
        End Sub

        Public Sub HidePopup()
            If _strip IsNot Nothing Then _strip.Close()
        End Sub
    End Class
End Namespace
