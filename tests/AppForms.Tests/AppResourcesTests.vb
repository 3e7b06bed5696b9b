Imports System.Drawing
Imports Xunit

Public Class AppResourcesTests

    <Fact>
    Public Sub ImagesLoadAsBlankPlaceholdersAndScriptsAreEmpty()
        Assert.Equal(1, AppResources.refresh_16x16.Width)
        Assert.Equal(1, AppResources.Aktif.Width)
        Assert.Equal("", AppResources.Durujs)
        Dim form As New Resources.ResourceManager("App.Forms.PersonnelSignatureForm", GetType(AppResources).Assembly)
        Assert.IsType(Of Bitmap)(form.GetObject("CmdYazdir.ImageOptions.Image"))
    End Sub

End Class
