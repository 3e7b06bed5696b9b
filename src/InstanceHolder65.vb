Friend NotInheritable Class InstanceHolder65
    Public Shared Sub Invoke(panel As DevExpress.XtraBars.Docking.DockPanel, size As Size)
        panel.OriginalSize = size
    End Sub
End Class
