Friend NotInheritable Class EasingCurves
    Public Shared Sub Apply(item As DevExpress.XtraBars.BarItem, value As Boolean)
        item.Enabled = value
    End Sub
    Public Shared Sub SetVisible(group As DevExpress.XtraBars.Ribbon.RibbonPageGroup, value As Boolean)
        group.Visible = value
    End Sub
End Class
