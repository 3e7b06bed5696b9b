Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Partial Public NotInheritable Class GridForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub LoadProgressData()

        Dim dt As DataTable

        dt = AppStartup.QueryTable(StringTable.GetString(352060), CType(EmbeddedData.ReadInt32(71296), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(71300))
        GridControl1.DataSource = dt

    End Sub

    Private Sub OnExportClick(sender As Object, e As EventArgs)

        AccessChecker.CheckAccess(GridView1, "")

    End Sub

    Private Sub OnFilterCheckChanged(sender As Object, e As EventArgs)

        If SecimleFiltreleToolStripMenuItem.CheckState = EmbeddedData.ReadInt32(71304) Then
            GridView1.ActiveFilterString = StringTable.GetString(354886)
        Else
            GridView1.ActiveFilter.Clear()
        End If

    End Sub

    Private Sub OnCellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)

        Dim cellText As String
        Dim result As Integer

        If e.Column.FieldName = StringTable.GetString(79386) Then
            cellText = CStr(GridView1.GetFocusedRowCellValue(StringTable.GetString(79386))).Replace(StringTable.GetString(35428), "")
            result = AppStartup.ExecuteCommand(StringTable.GetString(354967) & cellText & StringTable.GetString(107896) & GridView1.GetFocusedRowCellValue(StringTable.GetString(16747)), CType(EmbeddedData.ReadInt32(71316), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(71320), "", Nothing, "", DefaultOptions.Value)

            If result < EmbeddedData.ReadInt32(71324) Then

                MsgBox(StringTable.GetString(348602), CType(EmbeddedData.ReadInt32(71328), MsgBoxStyle), SessionSettings.Value)

            End If

        End If

    End Sub

    Private Sub OnGridPopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs)

        Dim hi As GridHitInfo
        Dim View As GridView

        View = CType(sender, GridView)
        hi = View.CalcHitInfo(e.Point)

        If hi.InRow Then
            View.FocusedRowHandle = hi.RowHandle
            ContextMenuStrip1.Show(View.GridControl, e.Point)
        End If

    End Sub

    Private Sub OpenColumnPropertiesDialog(sender As Object, e As EventArgs)

        Dim frm = New EditDialog(GridView1, GridView1.FocusedColumn, "")

        frm.ShowDialog()

    End Sub

    Private Sub OpenTablePropertiesDialog(sender As Object, e As EventArgs) Handles TabloÖzellikleriToolStripMenuItem.Click

        Dim frm = New EditDialog(GridView1, Nothing, "")

        frm.ShowDialog()

    End Sub

    Private Sub OnFormClosing(sender As Object, e As FormClosingEventArgs)

        AccessChecker.ApplySettings(GridView1, Me.Name, EmbeddedData.ReadInt32(71332) <> 0, EmbeddedData.ReadInt32(71336) <> 0)

    End Sub

    Private Sub OnFormShown(sender As Object, e As EventArgs)

        AccessChecker.ApplySettings(GridView1, Me.Name, EmbeddedData.ReadInt32(71340) <> 0, EmbeddedData.ReadInt32(71344) <> 0)

    End Sub

    Private Sub OpenFocusedSite(sender As Object, e As EventArgs)

        Dim frm As GridEditForm
        Dim id As Integer

        Try
            id = CInt(GridView1.GetFocusedRowCellValue(StringTable.GetString(16747)))
            frm = New GridEditForm(id)
            frm.MdiParent = Me.MdiParent
            frm.Show()
        Catch ex As Exception
        End Try

    End Sub
End Class
