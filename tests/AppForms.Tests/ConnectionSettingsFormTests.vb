Imports System.Windows.Forms
Imports Xunit

<Collection("Forms")>
Public Class ConnectionSettingsFormTests

    <Fact>
    Public Sub OkTakesOneParameterPerLine()
        Using form As New ConnectionSettingsForm()
            form.ParametersMemo.Text = "196834" & Environment.NewLine & "C:\data" & Environment.NewLine & "Rapor"
            form.Show()
            form.OkButton.PerformClick()
            Assert.Equal(DialogResult.OK, form.DialogResult)
            Assert.Equal(New String() {"196834", "C:\data", "Rapor"}, ConnectionSettingsForm.ParameterValues)
        End Using
    End Sub

    <Fact>
    Public Sub DialogOpensWithTheCurrentParameters()
        ConnectionSettingsForm.ParameterValues = New String() {"a", "b"}
        Using form As New ConnectionSettingsForm()
            Assert.Equal(New String() {"a", "b"}, form.ParametersMemo.Lines)
        End Using
    End Sub
End Class
