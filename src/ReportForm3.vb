' Lists SANTIYE_KONTROL rows whose TAR lies between two date pickers, oldest first, and reloads
' the grid on the list button or after a record dialog returns a qualifying result. Right-clicking
' a cell focuses its row before the context menu opens, so each menu command reads the clicked
' row. Double-click and the open menu item pass the focused row's ID to ImageImportForm; another
' item opens the row's SANTIYEID in GridEditForm. AccessChecker restores the grid layout when the
' form is shown and saves it on closing.
Imports DevExpress.XtraGrid.Views.Grid

Public NotInheritable Class ReportForm3

    Public Sub New()
        InitializeComponent()
        ' Defaults to the month ending now; both pickers must be set before Load_Grid, which reads
        ' them.
        StartDateEdit.DateTime = DateAdd(DateInterval.Month, -1, Now)
        EndDateEdit.DateTime = Now
        Load_Grid()
    End Sub

    Private Sub Load_Grid()
        Dim dt As DataTable
        Dim sql As String

        ' Builds the TAR range condition from the pickers; the text is joined straight into the
        ' query below.
        sql = CommandKind.DateFilter("TAR", StartDateEdit.DateTime, EndDateEdit.DateTime, True, "AND")
        dt = AppStartup.QueryTable("SELECT * FROM SANTIYE_KONTROL WHERE " & sql & " ORDER BY TAR", CommandKind.DbConnection.Main, "", 0)

        DataGrid.DataSource = dt
    End Sub

    Private Sub ListButton_Click(sender As Object, e As EventArgs) Handles ListButton.Click
        Load_Grid()
    End Sub

    Private Sub DataView_PopupMenuShowing(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles DataView.PopupMenuShowing
        Dim CurrentView As GridView = DirectCast(sender, GridView)
        Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = CurrentView.CalcHitInfo(e.Point)

        If hitInfo.InRowCell Then
            ' Without this focus change, menu handlers reading the focused row would act on
            ' whatever row was focused before the right-click.
            CurrentView.FocusedRowHandle = hitInfo.RowHandle
            GridContextMenu.Show(CurrentView.GridControl, e.Point)
        End If
    End Sub

    Private Sub ReportForm3_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        GridLayout(DataView, Name, True, False)
    End Sub

    Private Sub ReportForm3_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Loads the saved layout only after the constructor has bound data, so the columns exist.
        Dim rslt As Boolean = GridLayout(DataView, Name, False, False)
    End Sub

    ''' <summary>
    ''' This also runs on double-click. Any failure, such as no focused row, is shown to the user
    ''' and nothing opens.
    ''' </summary>
    Private Sub mnSantiyeKontrolAc_Click() Handles DataView.DoubleClick, OpenSiteMenuItem.Click
        Dim frm As ImageImportForm
        Try
            frm = New ImageImportForm(CInt(DataView.GetFocusedRowCellValue("ID")), 1)
            frm.ShowDialog()

            ' Both OK and Abort trigger a reload; any other result leaves the grid unchanged.
            If frm.DialogResult = Windows.Forms.DialogResult.OK Or frm.DialogResult = Windows.Forms.DialogResult.Abort Then
                Load_Grid()
            End If
            ' A form shown with ShowDialog is not disposed on close, so it is released here, but
            ' only when no exception occurred.
            frm.Dispose()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub DataView_DoubleClick(sender As Object, e As EventArgs) Handles DataView.DoubleClick, OpenSiteMenuItem.Click
    End Sub

    Private Sub OpenSiteItem_Click(sender As Object, e As EventArgs) Handles OpenSiteItem.Click
        Dim frm As GridEditForm
        Dim santiyeId As Integer
        Try
            ' A missing or non-numeric site ID throws here and is shown to the user.
            santiyeId = CInt(DataView.GetFocusedRowCellValue("SANTIYEID"))
            frm = New GridEditForm(santiyeId)
            ' Sharing this form's MDI parent opens the editor as a sibling window, not a modal
            ' dialog.
            frm.MdiParent = Me.MdiParent
            frm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub SütunÖzellikleriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ColumnSettingsMenuItem.Click
        ' Edits the focused column's settings; the table variant below passes Nothing instead.
        Dim settingsDialog As New EditDialog(DataView, DataView.FocusedColumn, "")
        Dim rslt As DialogResult = settingsDialog.ShowDialog()
    End Sub

    Private Sub TabloÖzellikleriToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TableSettingsMenuItem.Click
        Dim settingsDialog As New EditDialog(DataView, Nothing, "")
        Dim rslt As DialogResult = settingsDialog.ShowDialog()
    End Sub

    Private Sub CmdYazdir_Click(sender As Object, e As EventArgs) Handles PrintButton.Click
        Dim rslt As Boolean = ExportToExcel(DataView, "")
    End Sub

    Private Sub CmdKontrolEkle_Click(sender As Object, e As EventArgs) Handles AddControlButton.Click
        ' Uses 0, 0 instead of a row ID; unlike the open path, only OK reloads here.
        Dim controlForm As New ImageImportForm(0, 0)
        controlForm.ShowDialog()
        If controlForm.DialogResult = Windows.Forms.DialogResult.OK Then Load_Grid()
        controlForm.Dispose()
    End Sub
    Private Function GridLayout(ByVal view As GridView, ByVal key As String, ByVal save As Boolean, ByVal useDefault As Boolean) As Boolean
        ' The save flag becomes two opposite booleans: loading passes True, False and saving
        ' passes False, True; useDefault is not passed on.
        Return AccessChecker.ApplyLayout(view, key, Not save, save)
    End Function

    Private Function ExportToExcel(ByVal view As GridView, ByVal fileName As String) As Boolean
        Return AccessChecker.ExportGridToExcel(view, fileName)
    End Function
End Class
