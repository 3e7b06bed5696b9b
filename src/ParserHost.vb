Friend NotInheritable Class ParserHost
    Public Shared Sub Invoke(options As DevExpress.XtraBars.Docking.DockPanelOptions, direction As DevExpress.XtraBars.Docking.Helpers.ResizeDirection)
        options.ResizeDirection = direction
    End Sub
End Class
