Friend NotInheritable Class PhotoHolder084
    Public Shared Sub Invoke(panel As DevExpress.XtraBars.Docking.DockPanel, location As Point)
        panel.Location = location
    End Sub
End Class
