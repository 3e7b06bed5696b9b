Imports System.Windows.Forms
Imports Xunit

<Collection("Forms")>
Public Class DescriptionFormTests

    <Fact>
    Public Sub SaveWithoutRequiredDescriptionReturnsOk()
        Using form As New DescriptionForm()
            form.Show()
            form.SaveButton.PerformClick()
            Assert.Equal(DialogResult.OK, form.DialogResult)
        End Using
    End Sub

    <Fact>
    Public Sub CloseReturnsCancel()
        Using form As New DescriptionForm(True)
            form.Show()
            form.CloseButton.PerformClick()
            Assert.Equal(DialogResult.Cancel, form.DialogResult)
        End Using
    End Sub
End Class
