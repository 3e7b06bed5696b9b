Imports DevExpress.Spreadsheet
Imports DevExpress.XtraEditors.Mask
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils


Public NotInheritable Class BankListForm
    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        StartDateEdit.DateTime = DateAdd(DateInterval.Month, -1, Date.Now)
        EndDateEdit.DateTime = Date.Now
        Call listele()
    End Sub
    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim s As Boolean = AccessChecker.ProcessGridLayout(BankGridView, Me.Name, False, True)
    End Sub
    Private Sub Form_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Dim s As Boolean = AccessChecker.ProcessGridLayout(BankGridView, Me.Name, True, True)
    End Sub

#Region "grid SütunÖzellikler"
    Private Sub BankGridView_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles BankGridView.PopupMenuShowing
        Dim view As GridView = CType(sender, GridView)
        Dim hi As GridHitInfo = view.CalcHitInfo(e.Point)
        If hi.InColumnPanel Then
            view.FocusedColumn = hi.Column
            GridContextMenu.Show(view.GridControl, e.Point)
        End If
    End Sub

    Private Sub ColumnPropertiesMenuItem_Click(sender As Object, e As EventArgs) Handles ColumnPropertiesMenuItem.Click
        Dim dialog As New EditDialog(Me.BankGridView, Me.BankGridView.FocusedColumn, "")
        dialog.ShowDialog()
    End Sub

    Private Sub TablePropertiesMenuItem_Click(sender As Object, e As EventArgs) Handles TablePropertiesMenuItem.Click
        Dim dialog As New EditDialog(Me.BankGridView, Nothing, "")
        dialog.ShowDialog()
    End Sub
#End Region

    Private Sub PrintButton_Click(sender As Object, e As EventArgs) Handles PrintButton.Click
        Dim r As Boolean = AccessChecker.ExportGridToExcel(Me.BankGridView, "")
    End Sub

    Private Sub listele()
        Dim dt As DataTable = AppStartup.QueryTable("select *  from o244bankadaksedt where " & CommandKind.DateRangeFilter("belgeTarihi", StartDateEdit.Text, EndDateEdit.Text, True, ""), CommandKind.DbConnection.Customer, "", 0)
        Me.BankGrid.DataSource = dt
    End Sub

    Private Sub ListButton_Click(sender As Object, e As EventArgs) Handles ListButton.Click

        Call listele()

    End Sub
End Class
