Friend NotInheritable Class PhotoHolder086
    Public Shared Function Invoke(group As DevExpress.XtraBars.Ribbon.RibbonPageGroup) As DevExpress.XtraBars.BarItemLinkCollection
        Return group.ItemLinks
    End Function
End Class
