Imports Xunit

<Collection("Forms")>
Public Class FilterDialogTests

    <Fact>
    Public Sub DialogTakesPageStateFromTheRecord()
        Dim record As New PageScraper.Document With {.Owner = PageScraper.CellStatus.YIBFListesiAc, .Title = "Yapı denetim listesi"}
        Using dialog As New FilterDialog(record, "", "")
            Assert.Equal(PageScraper.CellStatus.YIBFListesiAc, dialog.Nesnetip)
            Assert.Equal("Yapı denetim listesi", dialog.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResimvarmiTakesTheFirstPendingEntry()
        Using dialog As New FilterDialog(New PageScraper.Document(), "", "")
            dialog.Resimvarmi()
            Assert.Equal("", dialog.Veritabanicagir)
            dialog.Bekleyenler.Items.Add("1204")
            dialog.Bekleyenler.Items.Add("1205")
            dialog.Resimvarmi()
            Assert.Equal("1204", dialog.Veritabanicagir)
        End Using
    End Sub
End Class
