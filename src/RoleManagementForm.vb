Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

Public NotInheritable Class RoleManagementForm
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub RoleManagementForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Dim s As Boolean = AccessChecker.ApplyLayout(RolesGridView, Me.Name, False, True)
    End Sub

    Private Sub RoleManagementForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim s As Boolean = AccessChecker.ApplyLayout(RolesGridView, Me.Name, True, False)
        RolesGridView.OptionsView.NewItemRowPosition = NewItemRowPosition.Bottom
        LoadRoles()
        NewRoleButton.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Add, ExportContext.IconKind.Roles)
    End Sub

    Private Sub LoadRoles()
        Dim dtM As New DataTable
        Dim whereT As String = ""
        If ShowDeletedCheck.Checked = False Then
            whereT = ResourceStrings2.GetString2(494310)
        End If
        dtM = AppStartup.QueryTable(CStr(ResourceStrings2.GetString2(494347) & IIf(whereT <> "", whereT, "") & ResourceStrings2.GetString2(498419)), CommandKind.DbConnection.Main, "", 0)

        RolesGrid.DataSource = dtM
    End Sub

    Private Sub RolesGridView_DoubleClick(sender As Object, e As EventArgs) Handles RolesGridView.DoubleClick
        Dim roleForm As New ActiveItemsForm(CInt(RolesGridView.GetFocusedRowCellValue(ResourceStrings2.GetString2(20649)).ToString()))

        roleForm.ShowDialog()
        If roleForm.DialogResult = DialogResult.OK Then
            RolesGridView.SetFocusedRowCellValue(ResourceStrings2.GetString2(21693), roleForm.CheckAktif.Checked)

            RolesGridView.SetFocusedRowCellValue(ResourceStrings2.GetString2(27514), roleForm.TxtRolAdi.EditValue)
            RolesGridView.SetFocusedRowCellValue(ResourceStrings2.GetString2(20632), roleForm.TxtAciklama.EditValue)
        ElseIf roleForm.DialogResult = DialogResult.Yes Then
            RolesGridView.SetFocusedRowCellValue(ResourceStrings2.GetString2(21693), True)
        End If
    End Sub

    Private Sub NewRoleButton_Click(sender As Object, e As EventArgs) Handles NewRoleButton.Click
        Dim roleForm As New ActiveItemsForm(-1)
        roleForm.ShowDialog()
        If roleForm.DialogResult = DialogResult.OK Then
            Me.LoadRoles()
        End If
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        Me.LoadRoles()
    End Sub

    Private Sub ShowDeletedCheck_CheckedChanged(sender As Object, e As EventArgs) Handles ShowDeletedCheck.CheckedChanged
        Me.LoadRoles()
    End Sub
End Class
