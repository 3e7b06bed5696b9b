' Stands in for DevExpress: DevExpress.XtraEditors.TextEdit; its context menu is built as a DXPopupMenu that Properties.BeforeShowMenu may change.
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Namespace DevExpress.XtraEditors
    Public Class TextEdit
        Inherits BaseEdit
        Public Sub New()
            ContextMenuStrip = New ContextMenuStrip()
            AddHandler ContextMenuStrip.Opening, AddressOf OnMenuOpening
        End Sub
        Public Shadows ReadOnly Property Properties As RepositoryItemTextEdit
            Get
                Return DirectCast(MyBase.Properties, RepositoryItemTextEdit)
            End Get
        End Property
        Private Sub OnMenuOpening(sender As Object, e As CancelEventArgs)
            Dim menu As New DXPopupMenu()
            menu.Items.Add(New DXMenuItem("Cut", Sub() Cut()) With {.Enabled = Not [ReadOnly] AndAlso SelectionLength > 0})
            menu.Items.Add(New DXMenuItem("Copy", Sub() Copy()) With {.Enabled = SelectionLength > 0})
            menu.Items.Add(New DXMenuItem("Paste", Sub() Paste()) With {.Enabled = Not [ReadOnly]})
            menu.Items.Add(New DXMenuItem("Select All", Sub() SelectAll()) With {.BeginGroup = True})
            Properties.RaiseBeforeShowMenu(Me, New BeforeShowMenuEventArgs(menu, PointToClient(Cursor.Position)))
            Dim strip = DirectCast(sender, ContextMenuStrip)
            strip.Items.Clear()
            For Each item In menu.Items.Where(Function(i) i.Visible)
                Dim m = item
                If m.BeginGroup AndAlso strip.Items.Count > 0 Then strip.Items.Add(New ToolStripSeparator())
                strip.Items.Add(New ToolStripMenuItem(m.Caption, m.Image, Sub() m.OnClick()) With {.Enabled = m.Enabled})
            Next
            e.Cancel = strip.Items.Count = 0
        End Sub
    End Class
End Namespace
