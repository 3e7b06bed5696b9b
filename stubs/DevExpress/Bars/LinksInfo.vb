' Stands in for DevExpress.XtraBars.LinksInfo (DevExpress): each entry added becomes a link of its owner.
Namespace DevExpress.XtraBars
    Public Class LinksInfo
        Inherits BarCollection(Of LinkPersistInfo)

        Private ReadOnly _links As BarItemLinkCollection

        Friend Sub New(links As BarItemLinkCollection)
            _links = links
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As LinkPersistInfo)
            MyBase.InsertItem(index, item)
            _links.Add(item.Item, item.BeginGroup)
        End Sub
    End Class
End Namespace
