' Shows ProductionList rows in a DevExpress grid, filtered by a start and end date, and lets the
' user open, add and print production records. Listele runs the query and rebinds the grid. The
' constructor calls it once, and it runs again after a dialog reports success. Menu actions and
' double-click act on the focused row. The grid layout goes through AccessChecker.ApplyLayout,
' with opposite flag pairs on Load and FormClosing.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Partial Public NotInheritable Class ProductionReportForm
    Public Sub New()
        MyBase.New()
        InitializeComponent()
        ' The default range runs from one month before now up to now, so the first load covers the
        ' last month.
        StartDateEdit.EditValue = DateAdd(DateInterval.Month, -1, Now)
        EndDateEdit.EditValue = Now
        Listele()
        ' The Add button is usable only when ExportContext permits adding for the production icon.
        AddManufacturingButton.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Add, ExportContext.IconKind.Production)
    End Sub

    Private Sub Listele()
        Dim table As DataTable
        Dim filter As String
        ' DateFilter returns a clause that starts with " WHERE ", so it is appended directly to
        ' the base SELECT.
        filter = CommandKind.DateFilter("Date", StartDateEdit.DateTime, EndDateEdit.DateTime, True, " WHERE ")
        table = AppStartup.QueryTable("SELECT * FROM ProductionList" & filter, CommandKind.DbConnection.Default, "", 0)
        ReportGrid.DataSource = table
    End Sub

    Private Sub ListButton_Click(sender As Object, e As EventArgs) Handles ListButton.Click
        Listele()
    End Sub

    Private Sub PrintButton_Click(sender As Object, e As EventArgs) Handles PrintButton.Click
        AccessChecker.PrintGrid(ReportView, "")
    End Sub

    Private Sub OpenManufacturing()
        Dim frm As DataEntryForm
        Try
            ' A DBNull ProductionId makes CInt throw, and the Catch shows the message instead of
            ' opening the dialog.
            frm = New DataEntryForm(CInt(ReportView.GetFocusedRowCellValue("ProductionId")), 1)
            frm.ShowDialog()
            ' An edit refreshes on OK or Yes, while the add path refreshes only on OK.
            If frm.DialogResult = DialogResult.OK Or frm.DialogResult = DialogResult.Yes Then
                Listele()
            End If
            frm.Dispose()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ColumnPropertiesMenuItem_Click(sender As Object, e As EventArgs) Handles ColumnPropertiesMenuItem.Click
        Dim dialog As EditDialog
        dialog = New EditDialog(ReportView, ReportView.FocusedColumn, "")
        dialog.ShowDialog()
    End Sub

    Private Sub TablePropertiesMenuItem_Click(sender As Object, e As EventArgs) Handles TablePropertiesMenuItem.Click
        Dim dialog As EditDialog
        dialog = New EditDialog(ReportView, Nothing, "")
        dialog.ShowDialog()
    End Sub

    Private Sub ReportView_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles ReportView.PopupMenuShowing
        Dim hitInfo As GridHitInfo
        Dim view As GridView
        view = CType(sender, GridView)
        hitInfo = view.CalcHitInfo(e.Point)
        If hitInfo.InRow Then
            ' Focusing the clicked row first makes the menu actions read that row's ProductionId
            ' or SiteId.
            view.FocusedRowHandle = hitInfo.RowHandle
            GridContextMenu.Show(view.GridControl, e.Point)
        End If
    End Sub

    Private Sub ProductionReportForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        AccessChecker.ApplyLayout(ReportView, Me.Name, False, True)
    End Sub

    Private Sub ProductionReportForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        AccessChecker.ApplyLayout(ReportView, Me.Name, True, False)
    End Sub

    Private Sub OpenSiteMenuItem_Click(sender As Object, e As EventArgs) Handles OpenSiteMenuItem.Click
        Dim frm As GridEditForm
        Dim id As Integer
        Try
            id = CInt(ReportView.GetFocusedRowCellValue("SiteId"))
            frm = New GridEditForm(id)
            ' Opened as a non-modal MDI sibling, so this grid is not refreshed when it closes.
            frm.MdiParent = Me.MdiParent
            frm.Show()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub AddManufacturingButton_Click(sender As Object, e As EventArgs) Handles AddManufacturingButton.Click
        Dim frm As DataEntryForm
        frm = New DataEntryForm(0, 0)
        frm.ShowDialog()
        If frm.DialogResult = DialogResult.OK Then Listele()
        frm.Dispose()
    End Sub

    Private Sub OpenManufacturingMenuItem_Click(sender As Object, e As EventArgs) Handles OpenManufacturingMenuItem.Click
        OpenManufacturing()
    End Sub

    Private Sub ReportView_DoubleClick(sender As Object, e As EventArgs) Handles ReportView.DoubleClick
        OpenManufacturing()
    End Sub
End Class
