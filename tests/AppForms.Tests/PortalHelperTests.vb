Imports Xunit

Public Class PortalHelperTests

    <Fact>
    Public Sub ReadFlagReadsTheStoredSettingAndFallsBackToTheDefault()
        Dim app As String = "rn-test-" & Guid.NewGuid().ToString("N")
        Interaction.SaveSetting(app, "Ayarlar", "Aktif", "True")
        Try
            Assert.True(PortalHelper.ReadFlag(app, "Ayarlar", "Aktif", "False"))
            Assert.False(PortalHelper.ReadFlag(app, "Ayarlar", "Yok", "False"))
            Assert.True(PortalHelper.ReadFlag(app, "Ayarlar", "Yok", "1"))
        Finally
            Interaction.DeleteSetting(app)
        End Try
    End Sub

End Class
