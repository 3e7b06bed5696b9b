Friend NotInheritable Class InstanceHolder115
    Public Shared Function Create(item As DevExpress.XtraBars.BarItem) As DevExpress.XtraBars.LinkPersistInfo
        Return New DevExpress.XtraBars.LinkPersistInfo(item)
    End Function
End Class
