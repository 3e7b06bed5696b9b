Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports Xunit

Public Class EditDialogTests

    <Fact>
    Public Sub GridModeShowsAndChangesTheViewOptions()
        Dim view As New GridView()
        view.OptionsView.ShowGroupPanel = False
        view.OptionsView.ShowFooter = True
        Using dialog As New EditDialog(view)
            Assert.False(dialog.CheckGrupPaneli.Checked)
            Assert.True(dialog.CheckFooter.Checked)
            dialog.CheckEditFilter.Checked = True
            dialog.CheckGrupPaneli.Checked = True
            dialog.CheckOtoSutunGenislik.Checked = False
        End Using
        Assert.True(view.OptionsView.ShowAutoFilterRow)
        Assert.True(view.OptionsView.ShowGroupPanel)
        Assert.False(view.OptionsView.ColumnAutoWidth)
    End Sub

    <Fact>
    Public Sub ColumnModePinsTheColumnAndColoursItsHeader()
        Dim view As New GridView()
        Dim column As New GridColumn()
        Using dialog As New EditDialog(view, column)
            dialog.ComboBoxSutunDoldur.SelectedIndex = 1
            dialog.ColorEditArkaPlan.Color = Drawing.Color.Red
        End Using
        Assert.Equal(FixedStyle.Left, column.Fixed)
        Assert.Equal(Drawing.Color.Red, column.AppearanceHeader.BackColor)
    End Sub
End Class
