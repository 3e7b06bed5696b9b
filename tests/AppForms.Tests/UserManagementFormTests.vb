Imports Xunit
Imports System.Data

<Collection("Session state")>
Public Class UserManagementFormTests

    ' Kullanicilar with the columns the user list reads.
    Private Shared Function Users(sql As String, parameters As Object()) As DataTable
        Dim table As New DataTable()
        For Each name As String In {"KullaniciID", "KullaniciAdi", "Sifre", "AdSoyad", "RolID", "Rol", "Email", "Aktif", "Telefon", "KayitTarihi", "Silindi"}
            table.Columns.Add(name)
        Next
        If sql.StartsWith("SELECT * FROM Kullanicilar WHERE Silindi = 0") Then table.Rows.Add(7, "ayse", "1234", "Ayşe", 3, "Admin", "", True, "", "", 0)
        Return table
    End Function

    <Fact>
    Public Sub LoadListsTheUsersAndHidesTheirIdsAndPasswords()
        AppStartup.QueryOverride = AddressOf Users
        Try
            Using form As New UserManagementForm()
                form.Show()
                Assert.Equal(1, form.UsersGridView.RowCount)
                Assert.Equal("ayse", form.UsersGridView.GetRowCellValue(0, "KullaniciAdi"))
                Assert.False(form.UsersGridView.Columns("Sifre").Visible)
                Assert.False(form.UsersGridView.Columns("KullaniciID").Visible)
                Assert.True(form.UsersGridView.Columns("AdSoyad").Visible)
            End Using
        Finally
            AppStartup.QueryOverride = Nothing
        End Try
    End Sub

    <Fact>
    Public Sub DoubleClickOpensTheAccountOnlyForUsersWithUpdatePermission()
        Dim opened As Integer = 0
        Dim timer As New Windows.Forms.Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   Dim dialog = Windows.Forms.Application.OpenForms.OfType(Of UserAccountForm)().FirstOrDefault(Function(d) d.Visible)
                                   If dialog Is Nothing Then Return
                                   opened += 1
                                   dialog.Close()
                               End Sub
        AppStartup.QueryOverride = AddressOf Users
        Try
            Using form As New UserManagementForm()
                form.Show()
                Dim grid = form.UsersGrid.Controls.OfType(Of Windows.Forms.DataGridView)().First()
                Dim doubleClick = GetType(Windows.Forms.Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                timer.Start()
                doubleClick.Invoke(grid, {EventArgs.Empty})
                Assert.Equal(0, opened)
                ExportContext.AuthCredentials.Permissions = CInt(ExportContext.ButtonKind.Users) & "." & CInt(ExportContext.IconKind.Update)
                doubleClick.Invoke(grid, {EventArgs.Empty})
                Assert.Equal(1, opened)
            End Using
        Finally
            timer.Dispose()
            ExportContext.AuthCredentials.Permissions = ""
            AppStartup.QueryOverride = Nothing
        End Try
    End Sub
End Class
