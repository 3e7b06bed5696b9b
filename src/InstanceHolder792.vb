Friend NotInheritable Class InstanceHolder792
    Public Shared Sub Apply(category As DevExpress.XtraBars.Ribbon.RibbonPageCategory, value As Boolean)
        category.Visible = value
    End Sub
End Class
