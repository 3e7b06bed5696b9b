Friend NotInheritable Class LinkPersistInfoArrayFactory
    Public Shared Function CreateLinkPersistInfos(length As Integer) As DevExpress.XtraBars.LinkPersistInfo()
        Return New DevExpress.XtraBars.LinkPersistInfo(length - 1) {}
    End Function
End Class
