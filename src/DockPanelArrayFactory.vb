Friend NotInheritable Class DockPanelArrayFactory
    Public Shared Function CreateArray(length As Integer) As DevExpress.XtraBars.Docking.DockPanel()
        Return New DevExpress.XtraBars.Docking.DockPanel(length - 1) {}
    End Function
End Class
