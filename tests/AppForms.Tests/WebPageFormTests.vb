Imports Xunit
Imports System.Windows.Forms

<Collection("Forms")>
Public Class WebPageFormTests

    <Fact>
    Public Sub LoadTurnsOffTheBrowserMenuAndGivesItTheSelectAllMenu()
        Using form As New WebPageForm("<html><body>Duyuru</body></html>")
            form.WindowState = FormWindowState.Normal
            form.Show()
            Assert.False(form.Browser.IsWebBrowserContextMenuEnabled)
            Assert.Equal("Tümünü Seç", form.Browser.ContextMenuStrip.Items(0).Text)
        End Using
    End Sub

    <Fact>
    Public Sub CancelButtonClosesTheForm()
        Dim form As New WebPageForm("<html><body>Duyuru</body></html>")
        form.WindowState = FormWindowState.Normal
        form.Show()
        form.CancelButton.PerformClick()
        Assert.True(form.IsDisposed)
    End Sub
End Class
