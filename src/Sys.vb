' The context menu WebPageForm gives its browser: one item that selects the whole page or text.
Friend NotInheritable Class Sys
    Friend Shared Function ContextMenuAllSelect() As ContextMenuStrip
        Dim menu As New ContextMenuStrip()
        AddHandler menu.Items.Add("Tümünü Seç").Click,
            Sub(sender As Object, e As EventArgs)
                If TypeOf menu.SourceControl Is WebBrowser Then
                    CType(menu.SourceControl, WebBrowser).Document.ExecCommand("SelectAll", False, Nothing)
                ElseIf TypeOf menu.SourceControl Is TextBoxBase Then
                    CType(menu.SourceControl, TextBoxBase).SelectAll()
                End If
            End Sub
        Return menu
    End Function
End Class
