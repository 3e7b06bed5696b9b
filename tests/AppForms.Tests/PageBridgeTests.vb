Imports Xunit

<Collection("Forms")>
Public Class PageBridgeTests

    <Fact>
    Public Sub WhileANewPageOpensThePageGetsItsDataBackUntouched()
        Using dialog As New FilterDialog(New PageScraper.Document(), "", "")
            dialog.Show()
            Dim bridge = Assert.IsType(Of PageBridge)(dialog.WebSayfasi.ObjectForScripting)
            dialog.YeniSayfaAcildiMi_ = True
            Dim page As String = "<table><tr><td>1204</td></tr></table>"
            Assert.Equal(page, bridge.YeniTabAcildi(False, "Ruhsat", page, ""))
            Assert.Equal(page, bridge.ModalSayfaAcildi("/Yibf/Detay", page))
            Assert.Equal(page, bridge.formsonuc(page, "form1"))
        End Using
    End Sub
End Class
