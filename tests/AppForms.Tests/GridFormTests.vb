Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

Public Class GridFormTests

    <Fact>
    Public Sub RightClickOnARowFocusesItAndShowsTheRowMenu()
        Dim table As New DataTable()
        table.Columns.Add("Kod")
        For Each code In {"A1", "A2", "A3"}
            table.Rows.Add(code)
        Next
        Using form As New GridForm()
            form.StockGridView.Columns.AddVisible("Kod", "Kod")
            form.GridControl3.DataSource = table
            form.Show()
            Application.DoEvents()
            Dim grid = form.GridControl3.Controls.OfType(Of DataGridView)().Single()
            Dim rightClick = Sub(p As Drawing.Point) GetType(Control).GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New MouseEventArgs(MouseButtons.Right, 1, p.X, p.Y, 0)})
            rightClick(New Drawing.Point(grid.Width - 5, grid.Height - 5))
            Assert.Equal(0, form.StockGridView.FocusedRowHandle)
            Assert.False(form.ContextMenuStrip1.Visible)
            Dim cell = grid.GetCellDisplayRectangle(0, 2, False)
            rightClick(New Drawing.Point(cell.Left + 5, cell.Top + 5))
            Assert.Equal(2, form.StockGridView.FocusedRowHandle)
            Assert.True(form.ContextMenuStrip1.Visible)
            form.ContextMenuStrip1.Close()
        End Using
    End Sub
End Class
