Friend NotInheritable Class InstanceHolder203
    Public Shared Function Apply(menu As DevExpress.XtraBars.PopupMenu) As DevExpress.XtraBars.LinksInfo
        Return menu.LinksPersistInfo
    End Function
End Class
