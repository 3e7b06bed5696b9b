' Stands in for DevExpress.XtraBars.Docking.ControlContainer (DevExpress): the client area of a DockPanel.
Namespace DevExpress.XtraBars.Docking
    Public Class ControlContainer
        Inherits Panel

        Public Sub New()
            Dock = DockStyle.Fill
        End Sub
    End Class
End Namespace
