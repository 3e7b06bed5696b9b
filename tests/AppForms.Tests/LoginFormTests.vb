Imports Xunit
Imports System.Data
Imports System.Windows.Forms

<Collection("Session state")>
Public Class LoginFormTests

    ' Kullanicilar as the sign-in reads it: one user "ayse" with code "1234".
    Private Shared Function UserRows(sql As String, parameters As Object()) As DataTable
        Dim table As New DataTable()
        table.Columns.Add("KullaniciID", GetType(Integer))
        table.Columns.Add("RolID", GetType(Integer))
        If sql.Contains("FROM Kullanicilar") AndAlso parameters(1) = "ayse" AndAlso parameters(3) = "1234" Then table.Rows.Add(7, 3)
        Return table
    End Function

    <Fact>
    Public Sub OkRefusesAnEmptyOrWrongUserAndSignsInAGoodOne()
        AppStartup.QueryOverride = AddressOf UserRows
        Try
            Using form As New LoginForm()
                form.Show()
                form.UserBox.Text = ""
                form.OkButton.PerformClick()
                Assert.Equal(DialogResult.None, form.DialogResult)
                form.UserBox.Text = "ayse"
                form.CodeBox.Text = "9999"
                form.OkButton.PerformClick()
                Assert.Equal(DialogResult.None, form.DialogResult)
                Assert.Equal(0, ExportContext.AuthCredentials.Current.UserId)

                form.CodeBox.Text = "1234"
                form.OkButton.PerformClick()
                Assert.Equal(DialogResult.OK, form.DialogResult)
                Assert.Equal(7, SessionContext.Current.CurrentUser.UserId)
                Assert.Equal(3, ExportContext.AuthCredentials.LoginCredentials.RoleId)
            End Using
        Finally
            AppStartup.QueryOverride = Nothing
            ExportContext.AuthCredentials.Current.UserId = 0
            ExportContext.AuthCredentials.LoginCredentials.RoleId = 0
        End Try
    End Sub
End Class
