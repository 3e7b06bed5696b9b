Friend NotInheritable Class DockPanelTextSetter
    Public Shared Sub Invoke(panel As DevExpress.XtraBars.Docking.DockPanel, text As String)
        panel.Text = text
    End Sub
End Class
