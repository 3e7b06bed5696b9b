Imports System.Reflection
Imports System.Runtime.Serialization
Imports System.Windows.Forms
Imports Xunit

Public Class GridEditFormTests

    ' New(id) reads hidden values right after InitializeComponent, so the layout is built on its own.
    Private Shared Function LaidOut() As GridEditForm
        Dim form = CType(FormatterServices.GetUninitializedObject(GetType(GridEditForm)), GridEditForm)
        GetType(DevExpress.XtraEditors.XtraForm).GetConstructor(Type.EmptyTypes).Invoke(form, Nothing)
        GetType(GridEditForm).GetMethod("InitializeComponent", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, Nothing)
        form.PerformLayout()
        form.PanelBottom.PerformLayout()
        Return form
    End Function

    <Fact>
    Public Sub EachGridTheTabLoadersAndDialogsFillShowsOnItsOwnPage()
        Using form = LaidOut()
            Dim filled = {form.grdSummary, form.grdAlternate, form.grdRecords, form.grdHeaders, form.grdByDate, form.grdByDateAlt, form.grdSpreadsheet,
                          form.GridControl1, form.summaryGridControl, form.GridControl2, form.GridControl3, form.GridControl4, form.GridControl5, form.GridControl6, form.MainGridControl, form.DetailGridControl}
            For Each grid In filled
                Dim page = Assert.IsAssignableFrom(Of TabPage)(grid.Parent)
                Assert.Contains(page, form.XtraTabControl1.TabPages.Cast(Of TabPage)())
                Assert.Equal(1, page.Controls.Count)
            Next
            Dim bottom = {form.RecordsGrid, form.gcPrimary, form.gcSecondary, form.VGridDetail}
            For Each c As Control In bottom
                Assert.Same(form.PanelBottom, c.Parent)
                Assert.True(c.Width > 0 AndAlso c.Height > 0)
                Assert.True(form.PanelBottom.ClientRectangle.Contains(c.Bounds))
                Assert.DoesNotContain(bottom, Function(o) o IsNot c AndAlso o.Bounds.IntersectsWith(c.Bounds))
            Next
        End Using
    End Sub
End Class
