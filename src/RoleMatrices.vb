Friend NotInheritable Class RoleMatrices
    Public Shared Sub SetEnabled(ribbon As DevExpress.XtraBars.Ribbon.RibbonControl, value As Boolean)
        ribbon.Enabled = value
    End Sub
End Class
