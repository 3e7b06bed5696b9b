Friend NotInheritable Class ArchiveSettings
    Public Shared Function Apply(item As DevExpress.XtraBars.BarSubItem) As DevExpress.XtraBars.LinksInfo
        Return item.LinksPersistInfo
    End Function
End Class
