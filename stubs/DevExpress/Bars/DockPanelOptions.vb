' Stands in for DevExpress.XtraBars.Docking.DockPanelOptions (DevExpress): plain settings.
Namespace DevExpress.XtraBars.Docking
    Public Class DockPanelOptions
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowMaximizeButton As Boolean = True
        Public Property ShowMinimizeButton As Boolean
        Public Property ShowAutoHideButton As Boolean = True
        Public Property AllowFloating As Boolean = True
        Public Property FloatOnDblClick As Boolean = True
        Public Property AllowDockFill As Boolean = True
        Public Property AllowDockLeft As Boolean = True
        Public Property AllowDockRight As Boolean = True
        Public Property AllowDockTop As Boolean = True
        Public Property AllowDockBottom As Boolean = True
        Public Property AllowDockAsTabbedDocument As Boolean
        Public Property ResizeDirection As Helpers.ResizeDirection = Helpers.ResizeDirection.All
    End Class
End Namespace
