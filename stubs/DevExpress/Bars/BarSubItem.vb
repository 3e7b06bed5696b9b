' Stands in for DevExpress.XtraBars.BarSubItem (DevExpress): an item that opens its own links.
Namespace DevExpress.XtraBars
    Public Class BarSubItem
        Inherits BarItem

        Public Sub New()
            LinksPersistInfo = New LinksInfo(ItemLinks)
        End Sub

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public ReadOnly Property LinksPersistInfo As LinksInfo

        Friend Overrides ReadOnly Property SubLinks As BarItemLinkCollection
            Get
                Return ItemLinks
            End Get
        End Property

        Public Function AddItem(item As BarItem) As BarItemLink
            Return ItemLinks.Add(item)
        End Function
    End Class
End Namespace
