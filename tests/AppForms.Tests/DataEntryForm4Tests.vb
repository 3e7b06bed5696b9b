Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.Windows.Forms
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports Xunit

Public Class DataEntryForm4Tests

    ' The form's constructor reads hidden values, so the handler runs on a bare instance that only
    ' holds the row menu it shows.
    <Fact>
    Public Sub RightClickOutsideAnyRowOpensNoRowMenu()
        Dim form = DirectCast(FormatterServices.GetUninitializedObject(GetType(DataEntryForm4)), DataEntryForm4)
        GC.SuppressFinalize(form)
        Using host As New Form(), menu As New ContextMenuStrip()
            menu.Items.Add("Detail")
            GetType(DataEntryForm4).GetField("RowPopupMenu", BindingFlags.NonPublic Or BindingFlags.Instance).SetValue(form, menu)
            Dim grid As New GridControl() With {.Dock = DockStyle.Fill}
            Dim view As New GridView()
            grid.MainView = view
            host.Controls.Add(grid)
            host.Show()
            Application.DoEvents()
            Dim pt As New Drawing.Point(5, 5)
            Assert.False(view.CalcHitInfo(pt).InRow)
            GetType(DataEntryForm4).GetMethod("OnGridPopupMenuShowing", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, {view, New PopupMenuShowingEventArgs(pt, view.CalcHitInfo(pt))})
            Application.DoEvents()
            Dim shown = menu.Visible
            menu.Close()
            Assert.False(shown)
        End Using
    End Sub
End Class
