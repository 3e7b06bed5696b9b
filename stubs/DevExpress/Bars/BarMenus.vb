' Stands in for the menu drawing of DevExpress.XtraBars (DevExpress): turns item links into menu items, each
' BarEditItem followed by its editor.
Namespace DevExpress.XtraBars
    Friend NotInheritable Class BarMenus
        Friend Shared Sub Fill(items As ToolStripItemCollection, links As IEnumerable(Of BarItemLink), click As Action(Of BarItem, BarItemLink))
            For Each link As BarItemLink In links
                Dim item As BarItem = link.Item
                If item Is Nothing OrElse item.Visibility = BarItemVisibility.Never OrElse item.Visibility = BarItemVisibility.OnlyInCustomizing Then Continue For
                If link.BeginGroup AndAlso items.Count > 0 Then items.Add(New ToolStripSeparator())
                items.Add(Create(item, link, click))
                If TypeOf item Is BarEditItem Then items.Add(DirectCast(item, BarEditItem).CreateEditor())
            Next
        End Sub

        Private Shared Function Create(item As BarItem, link As BarItemLink, click As Action(Of BarItem, BarItemLink)) As ToolStripMenuItem
            Dim m As New ToolStripMenuItem(item.Caption, If(item.ImageOptions.Image, item.ImageOptions.LargeImage)) With {.Enabled = item.Enabled, .ToolTipText = item.Hint, .Name = item.Name}
            Dim check = TryCast(item, BarCheckItem)
            If check IsNot Nothing Then m.Checked = check.Checked
            Dim list = TryCast(item, BarListItem)
            If item.SubLinks IsNot Nothing Then
                m.DropDownItems.Add("")
                AddHandler m.DropDownOpening, Sub()
                                                  m.DropDownItems.Clear()
                                                  Fill(m.DropDownItems, item.SubLinks, click)
                                              End Sub
            ElseIf list IsNot Nothing Then
                For i As Integer = 0 To list.Strings.Count - 1
                    Dim index As Integer = i
                    m.DropDownItems.Add(list.Strings(i), Nothing, Sub() list.ClickString(index))
                Next
            Else
                AddHandler m.Click, Sub() click(item, link)
            End If
            Return m
        End Function
    End Class
End Namespace
