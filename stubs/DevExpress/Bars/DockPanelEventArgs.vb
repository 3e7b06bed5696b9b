' Stands in for DevExpress.XtraBars.Docking.DockPanelEventArgs and DockPanelEventHandler (DevExpress).
Namespace DevExpress.XtraBars.Docking
    Public Delegate Sub DockPanelEventHandler(sender As Object, e As DockPanelEventArgs)

    Public Class DockPanelEventArgs
        Inherits EventArgs

        Public Sub New(panel As DockPanel)
            Me.Panel = panel
        End Sub

        Public ReadOnly Property Panel As DockPanel
    End Class
End Namespace
