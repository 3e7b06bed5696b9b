Imports Xunit
Imports System.Windows.Forms

<Collection("Forms")>
Public Class WebPageFormTests

    <Fact>
    Public Sub LoadTurnsOffTheBrowserMenuAndGivesItItsOwnMenu()
        Using form As New WebPageForm("<html><body>Duyuru</body></html>")
            form.WindowState = FormWindowState.Normal
            form.Show()
            Assert.False(form.Browser.IsWebBrowserContextMenuEnabled)
            Assert.NotNull(form.Browser.ContextMenuStrip)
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
