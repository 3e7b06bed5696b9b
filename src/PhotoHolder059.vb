Friend NotInheritable Class PhotoHolder059
    Public Shared Sub Apply(info As DevExpress.XtraBars.LinksInfo, links As DevExpress.XtraBars.LinkPersistInfo())
        info.AddRange(links)
    End Sub
End Class
