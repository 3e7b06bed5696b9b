Friend NotInheritable Class RoleMatrices
    Public Shared Sub ApplyRibbonPermissions(ribbon As DevExpress.XtraBars.Ribbon.RibbonControl, value As Boolean)
        ribbon.Enabled = value
    End Sub
End Class
