' Dialog for adjusting a DevExpress grid view, or one of its columns, while the grid stays live.
' The constructor picks the mode: with no column it shows the grid group and loads the view's
' options and heights into the editors; with a column it shows the column group and loads its
' fixed side and header colours. After that, each editor's change handler writes its value
' straight back to the view or column, so edits apply at once and there is no undo. The default
' button reloads a stored layout into the view.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Public NotInheritable Class EditDialog
    Private GridView As DevExpress.XtraGrid.Views.Grid.GridView
    Private GridColumn As DevExpress.XtraGrid.Columns.GridColumn
    Private IslemTuru As String
    Public Sub New(ByVal vGrid As DevExpress.XtraGrid.Views.Grid.GridView, Optional ByVal sutun As DevExpress.XtraGrid.Columns.GridColumn = Nothing, Optional ByVal strIslemTuru As String = "")
        ' Bu çağrı Windows Form Tasarımcısı için gereklidir.
        InitializeComponent()

        ' InitializeComponent() çağrısından sonra Sub New elemanlarını yapın.
        Try
            ' Fields are set before any editor is filled, because filling an editor fires its
            ' change handler, which then writes the same value back to this view or column.
            Me.GridView = vGrid
            Me.GridColumn = sutun
            Me.IslemTuru = strIslemTuru
            If IsNothing(GridColumn) Then
                CheckOtoSutunGenislik.Checked = GridView.OptionsView.ColumnAutoWidth = True
                CheckEditFilter.Checked = GridView.OptionsView.ShowAutoFilterRow
                CheckGrupPaneli.Checked = GridView.OptionsView.ShowGroupPanel
                CheckFooter.Checked = GridView.OptionsView.ShowFooter
                GroupControlGrid.Visible = True
                If GridView.ViewCaptionHeight.ToString <> "" Then
                    TextEditGridBaslikYukseklik.Value = GridView.ViewCaptionHeight
                End If
                If GridView.RowHeight.ToString <> "" Then TextEditSatirYukseklik.Value = GridView.RowHeight
                If GridView.ColumnPanelRowHeight.ToString <> "" Then TextEditSutunBaslikYukseklik.Value = GridView.ColumnPanelRowHeight
            Else
                ' The combo's item order must match FixedStyle's values (None, Left, Right), since
                ' the index is cast straight to and from the enum.
                ComboBoxSutunDoldur.SelectedIndex = CInt(GridColumn.Fixed)
                GroupControlColumn.Visible = True
                ColorEditArkaPlan.Color = GridColumn.AppearanceHeader.BackColor
                ColorEditYaziRengi.Color = GridColumn.AppearanceHeader.ForeColor
            End If

        Catch ex As Exception
        End Try
        ' The column group is moved to the grid group's Top so that whichever group is visible
        ' sits in the same place. The height then uses the column group, e.g. Top 12 and height
        ' 200 give 236.
        GroupControlColumn.Top = GroupControlGrid.Top
        Me.Height = GroupControlColumn.Height + 3 * GroupControlColumn.Top
    End Sub
    Private Sub CmdKapat_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CmdKapat.Click
        Me.Close()
    End Sub

    Private Sub SutunAyarlariniSakla(ByVal sender As Object, ByVal e As EventArgs)
        ' Only in column mode does this make the view's saved layout include all column options;
        ' the dialog closes in both modes.
        If IsNothing(GridColumn) Then
        Else
            GridView.OptionsLayout.Columns.StoreAllOptions = True
        End If
        Me.Close()
    End Sub

    Private Sub CmdDefaultYukle_Click(sender As Object, e As EventArgs) Handles CmdDefaultYukle.Click
        ' The layout key is the IslemTuru passed in, or the grid's host form name when that is
        ' empty.
        AccessChecker.Grid_DefaultLayoutYukle(GridView, CStr(IIf(IslemTuru <> "", IslemTuru, GridView.GridControl.FindForm.Name)), True, False)
        Me.Close()
    End Sub

    Private Sub CheckOtoSutunGenislik_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckOtoSutunGenislik.CheckedChanged
        Try
            GridView.OptionsView.ColumnAutoWidth = CheckOtoSutunGenislik.Checked = True
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextEditSatirYukseklik_EditValueChanged(sender As Object, e As EventArgs) Handles TextEditSatirYukseklik.EditValueChanged
        Try
            ' Empty text is skipped. Non-numeric text makes CInt throw, the exception is caught,
            ' and the row height stays as it was.
            If TextEditSatirYukseklik.Text <> "" Then
                GridView.RowHeight = CInt(TextEditSatirYukseklik.Text)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextEditGridBaslikYukseklik_EditValueChanged(sender As Object, e As EventArgs) Handles TextEditGridBaslikYukseklik.EditValueChanged
        Try
            If TextEditGridBaslikYukseklik.Text <> "" Then
                GridView.ViewCaptionHeight = CInt(TextEditGridBaslikYukseklik.Text)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub TextEditSutunBaslikYukseklik_EditValueChanged(sender As Object, e As EventArgs) Handles TextEditSutunBaslikYukseklik.EditValueChanged
        Try
            If TextEditSutunBaslikYukseklik.Text <> "" Then
                GridView.ColumnPanelRowHeight = CInt(TextEditSutunBaslikYukseklik.Text)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CheckFilter_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckEditFilter.CheckedChanged
        Try
            GridView.OptionsView.ShowAutoFilterRow = CheckEditFilter.Checked
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ComboBoxSutunDoldur_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ComboBoxSutunDoldur.SelectedIndexChanged
        ' Unlike the colour handlers, this has no Try, so it fails if it runs while no column is
        ' set.
        GridColumn.Fixed = CType(ComboBoxSutunDoldur.SelectedIndex, DevExpress.XtraGrid.Columns.FixedStyle)
    End Sub
    Private Sub ColorEditArkaPlan_EditValueChanged(sender As Object, e As EventArgs) Handles ColorEditArkaPlan.EditValueChanged
        Try
            GridColumn.AppearanceHeader.BackColor = ColorEditArkaPlan.Color
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ColorEditYaziRengi_EditValueChanged(sender As Object, e As EventArgs) Handles ColorEditYaziRengi.EditValueChanged
        Try
            GridColumn.AppearanceHeader.ForeColor = ColorEditYaziRengi.Color
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CheckGrupPaneli_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckGrupPaneli.CheckedChanged
        GridView.OptionsView.ShowGroupPanel = CheckGrupPaneli.Checked
    End Sub
    Private Sub CheckFooter_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckFooter.CheckedChanged
        ' Like the group panel handler, this has no Try, and the view is updated at once.
        GridView.OptionsView.ShowFooter = CheckFooter.Checked
    End Sub
End Class
