''' <summary>
''' Lists user accounts in a grid and opens a separate account dialog to add or edit them. Load
''' restores the saved grid layout, fills the grid through LoadUsers and enables or disables actions
''' using ExportContext permission checks. Right-click focuses the row under the cursor, so the menu
''' items act on that row's KullaniciAdi or KullaniciID. Deleting only sets Silindi to 1, and the
''' show-deleted checkbox decides whether such rows are queried. Closing the form calls ApplyLayout
''' again with the opposite flag pair.
''' </summary>
Public NotInheritable Class UserManagementForm

    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Rebuilds the grid from a fresh query each time, so any cell values changed only in the grid
    ''' are lost.
    ''' </summary>
    Private Sub LoadUsers()
        Dim table As DataTable
        Dim filter As String
        table = New DataTable()
        filter = ""
        ' With the box unchecked the query becomes "SELECT * FROM Kullanicilar WHERE Silindi = 0
        ' ORDER BY KullaniciAdi"; with it checked the filter stays empty and soft-deleted rows
        ' also appear.
        If ShowDeletedUsersCheck.Checked = False Then
            filter = " WHERE Silindi = 0"
        End If
        table = AppStartup.QueryTable("SELECT * FROM Kullanicilar" & filter & " ORDER BY KullaniciAdi", CommandKind.DbConnection.Main, "", 0)
        UsersGrid.DataSource = table
        ' Columns are looked up by name after binding, so every name used below must come back
        ' from SELECT *.
        UsersGridView.Columns("KullaniciID").Visible = False
        UsersGridView.Columns("Sifre").Visible = False
        UsersGridView.Columns("RolID").Visible = False
        UsersGridView.Columns("KullaniciAdi").OptionsColumn.AllowEdit = False
        UsersGridView.Columns("KullaniciAdi").OptionsColumn.ReadOnly = True
        UsersGridView.Columns("AdSoyad").OptionsColumn.ReadOnly = True
        UsersGridView.Columns("Rol").OptionsColumn.ReadOnly = True
        UsersGridView.Columns("Email").OptionsColumn.ReadOnly = True
        UsersGridView.Columns("Aktif").OptionsColumn.ReadOnly = True
        UsersGridView.Columns("Telefon").OptionsColumn.ReadOnly = True
        UsersGridView.Columns("KayitTarihi").OptionsColumn.ReadOnly = True
    End Sub

    Private Sub UserManagementForm_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        AccessChecker.ApplyLayout(UsersGridView, Me.Name, False, True)
    End Sub

    Private Sub UserManagementForm_Load(sender As Object, e As EventArgs) Handles Me.Load
        Dim layoutApplied As Boolean = AccessChecker.ApplyLayout(UsersGridView, Me.Name, True, False)
        ' Removes the grid's blank new-item row, so users are only added through the account
        ' dialog.
        UsersGridView.OptionsView.NewItemRowPosition = DevExpress.XtraGrid.Views.Grid.NewItemRowPosition.None
        ' Layout is applied before loading, and permissions are set after it.
        LoadUsers()
        NewUserButton.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Users, ExportContext.IconKind.Add)
        UsersGridView.OptionsBehavior.Editable = ExportContext.IsAllowed(ExportContext.ButtonKind.Users, ExportContext.IconKind.Update)
        NewUserMenuItem.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Users, ExportContext.IconKind.Add)
        UpdateUserMenuItem.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Users, ExportContext.IconKind.Update)
        DeleteUserMenuItem.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Users, ExportContext.IconKind.Delete)
    End Sub

    ''' <summary>
    ''' This handler does not repeat the Update permission check, so it depends on the menu item
    ''' being disabled at load.
    ''' </summary>
    Private Sub UpdateUserMenuItem_Click(sender As Object, e As EventArgs) Handles UpdateUserMenuItem.Click
        Dim accountForm As UserAccountForm
        ' The focused row's KullaniciAdi selects the account to edit.
        accountForm = New UserAccountForm(CStr(UsersGridView.GetFocusedRowCellValue("KullaniciAdi")))
        Dim result As DialogResult = accountForm.ShowDialog()
        If result = DialogResult.OK Then
            LoadUsers()
        End If
        accountForm.Dispose()
    End Sub

    ''' <summary>
    ''' Double-click is never disabled, so the Update permission is checked here instead.
    ''' </summary>
    Private Sub UsersGridView_DoubleClick(sender As Object, e As EventArgs) Handles UsersGridView.DoubleClick
        If ExportContext.IsAllowed(ExportContext.ButtonKind.Users, ExportContext.IconKind.Update) = False Then
            Exit Sub
        End If
        Dim accountForm As UserAccountForm
        accountForm = New UserAccountForm(CStr(UsersGridView.GetFocusedRowCellValue("KullaniciAdi")))
        Dim result As DialogResult = accountForm.ShowDialog()
        ' ShowDialog returns the same DialogResult that is tested here. On OK the focused row is
        ' patched in place from the dialog's controls rather than reloaded. On Abort the user is
        ' only shown as inactive.
        Select Case accountForm.DialogResult
            Case DialogResult.OK
                UsersGridView.SetFocusedRowCellValue("Aktif", accountForm.ActiveCheck.Checked)
                UsersGridView.SetFocusedRowCellValue("Email", accountForm.EmailText.Text)
                UsersGridView.SetFocusedRowCellValue("AdSoyad", accountForm.FullNameText.Text)
                UsersGridView.SetFocusedRowCellValue("Telefon", accountForm.PhoneText.Text)
            Case DialogResult.Abort
                UsersGridView.SetFocusedRowCellValue("Aktif", False)
        End Select
        accountForm.Dispose()
    End Sub

    Private Sub NewUserButton_Click(sender As Object, e As EventArgs) Handles NewUserButton.Click, NewUserMenuItem.Click
        Dim accountForm As UserAccountForm
        ' An empty user name opens the dialog for a new account. The grid reloads only on OK, so
        ' the new row appears.
        accountForm = New UserAccountForm("")
        accountForm.ShowDialog()
        If accountForm.DialogResult = DialogResult.OK Then
            LoadUsers()
        End If
        accountForm.Dispose()
    End Sub

    Private Sub UsersGrid_Click(sender As Object, e As EventArgs) Handles UsersGrid.Click

    End Sub

    Private Sub UsersGridView_PopupMenuShowing(sender As Object, e As DevExpress.XtraGrid.Views.Grid.PopupMenuShowingEventArgs) Handles UsersGridView.PopupMenuShowing
        Dim hitInfo As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
        Dim view As DevExpress.XtraGrid.Views.Grid.GridView
        view = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
        ' The menu opens only when the click falls inside a row. Moving focus first makes the
        ' update and delete items act on the row that was clicked.
        hitInfo = view.CalcHitInfo(e.Point)
        If hitInfo.InRow Then
            view.FocusedRowHandle = hitInfo.RowHandle
            GridContextMenu.Show(view.GridControl, e.Point)
        End If
    End Sub

    Private Sub DeleteUserMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteUserMenuItem.Click
        Dim affectedRows As Integer
        ' The permission is checked again here, even though the menu item is also disabled at
        ' load.
        If ExportContext.IsAllowed(ExportContext.ButtonKind.Users, ExportContext.IconKind.Delete) = False Then
            MsgBox("Kullanıcı silme yetkiniz bulunmamaktadır.", MsgBoxStyle.Exclamation)
        Else
            If MsgBox(CStr(UsersGridView.GetFocusedRowCellValue("KullaniciAdi")) & " kullanıcısını silmek istediğinize emin misiniz?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.Yes Then
                ' Soft delete: the row stays in the table with Silindi = 1, and the ID is turned
                ' into a number before it is joined into the SQL. The grid row is then removed
                ' locally, so no reload is needed.
                affectedRows = AppStartup.ExecuteCommand("UPDATE Kullanicilar SET Silindi = 1 WHERE KullaniciID = " & CLng(UsersGridView.GetFocusedRowCellValue("KullaniciID")).ToString(), CommandKind.DbConnection.Main, "", 0, "", Nothing, "", Nothing)
                UsersGridView.DeleteRow(UsersGridView.FocusedRowHandle)
            End If
        End If
    End Sub

    Private Sub RefreshButton_Click(sender As Object, e As EventArgs) Handles RefreshButton.Click
        LoadUsers()
    End Sub

    ''' <summary>
    ''' Toggling the checkbox reloads the grid so the Silindi filter in LoadUsers takes effect.
    ''' </summary>
    Private Sub ShowDeletedRolesCheck_CheckedChanged(sender As Object, e As EventArgs) Handles ShowDeletedUsersCheck.CheckedChanged
        LoadUsers()
    End Sub

End Class
