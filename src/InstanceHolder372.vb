Friend NotInheritable Class InstanceHolder372
    Public Shared Sub CloseDocument(host As Control, tabs As DevExpress.XtraTab.XtraTabControl, page As DevExpress.XtraTab.XtraTabPage)
        tabs.TabPages.Remove(page)
    End Sub
    Public Shared Sub ShowMenu(menu As ContextMenuStrip, control As Control, position As Point)
        menu.Show(control, position)
    End Sub
    Public Shared Sub ShowPopup(menu As ContextMenuStrip, control As Control, position As Point)
        menu.Show(control, position)
    End Sub
    Public Shared Sub Invoke(menu As ContextMenuStrip, control As Control, position As Point)
        menu.Show(control, position)
    End Sub
    Public Shared Sub Show(menu As ContextMenuStrip, control As Control, position As Point)
        menu.Show(control, position)
    End Sub
End Class
