' Stands in for DevExpress.XtraBars.Docking.VisibilityChangedEventArgs and its handler (DevExpress).
Namespace DevExpress.XtraBars.Docking
    Public Delegate Sub VisibilityChangedEventHandler(sender As Object, e As VisibilityChangedEventArgs)

    Public Class VisibilityChangedEventArgs
        Inherits DockPanelEventArgs

        Public Sub New(panel As DockPanel, oldVisibility As DockVisibility)
            MyBase.New(panel)
            Me.OldVisibility = oldVisibility
        End Sub

        Public ReadOnly Property OldVisibility As DockVisibility

        Public ReadOnly Property Visibility As DockVisibility
            Get
                Return Panel.Visibility
            End Get
        End Property
    End Class
End Namespace
