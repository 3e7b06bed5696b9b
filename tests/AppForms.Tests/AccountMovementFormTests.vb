Imports System.Reflection
Imports System.Runtime.Serialization
Imports Xunit

Public Class AccountMovementFormTests

    ' The constructor reads hidden values after its layout, so only the base form's constructor
    ' and the layout run on a bare instance.
    <Fact>
    Public Sub FooterTotalsThePoyQuantities()
        Dim form = DirectCast(FormatterServices.GetUninitializedObject(GetType(AccountMovementForm)), AccountMovementForm)
        GetType(DevExpress.XtraEditors.XtraForm).GetConstructor(Type.EmptyTypes).Invoke(form, Nothing)
        GetType(AccountMovementForm).GetMethod("InitializeComponent", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(form, Nothing)
        Dim table As New DataTable()
        table.Columns.Add("poy", GetType(Decimal))
        table.Columns.Add("poykol", GetType(Decimal))
        table.Rows.Add(2D, 1D)
        table.Rows.Add(3D, 4D)
        form.MainGrid.DataSource = table
        form.MainGridView.UpdateTotalSummary()
        Assert.Equal(5D, CDec(form.colPoy.Summary(0).SummaryValue))
        Assert.Equal(5D, CDec(form.colPoyKol.Summary(0).SummaryValue))
        form.Dispose()
    End Sub
End Class
