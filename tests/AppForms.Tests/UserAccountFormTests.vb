Imports Xunit
Imports System.Windows.Forms

<Collection("Forms")>
Public Class UserAccountFormTests

    <Fact>
    Public Sub SavingWithoutAUserNameKeepsTheDialogOpen()
        Using form As New UserAccountForm("")
            form.Show()
            form.UserNameText.Text = "   "
            form.FullNameText.Text = "Ayşe Yılmaz"
            form.SaveButton.PerformClick()
            Assert.Equal(DialogResult.None, form.DialogResult)
        End Using
    End Sub
End Class
