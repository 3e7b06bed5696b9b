Imports SelroTor.ServisYapDenMobil

Partial Public NotInheritable Class SiteNoteSync
    Public Shared Function SyncUnfinishedManufacturing(Optional SantiyeId As Long = 0) As Boolean
        Dim binding As ServiceModel.BasicHttpBinding = Nothing
        Dim tableImalat As DataTable = Nothing

        Dim endImalat As ServiceModel.EndpointAddress = Nothing
        Dim eslenmemisimalatlar As SonucOfArrayOfImalatOF0CRfDP = Nothing
        Dim sayac As Integer = Nothing
        Dim Ids() As Long = Nothing
        Dim uzunlukDizi As Integer = Nothing
        Dim dizi() As String = Nothing
        Dim _servis As ServerServiceClient = Nothing
        Dim aciklama As String = Nothing
        Dim durum As String = Nothing
        Dim betonFirmasi As String = Nothing
        Dim beton As String = Nothing
        Dim imalatId As Long = Nothing
        Dim imala As Imalat = Nothing
        Dim imalatMi As Boolean = Nothing
        Dim koordinat As String = Nothing
        Dim lab As String = Nothing
        Dim Miktar As String = Nothing
        Dim numuneAdet As String = Nothing
        Dim santiyeId2 As Long = Nothing
        Dim sayacDizi As Integer = Nothing
        Dim tarih As Date = Nothing
        Dim sonucu As Sonuc = Nothing
        Try
            If ExportContext.AuthCredentials.LoginCredentials.Kullanici = "" Or ExportContext.AuthCredentials.LoginCredentials.Sifre = "" Or ExportContext.AuthCredentials.ServiceOn = False Then
                Return False
            End If

            binding = New ServiceModel.BasicHttpBinding
            binding.MaxReceivedMessageSize = 2147483647
            binding.MaxBufferSize = 2147483647
            endImalat = New ServiceModel.EndpointAddress(EndpointUrl)
            _servis = New ServerServiceClient(binding, endImalat)

            eslenmemisimalatlar = New SonucOfArrayOfImalatOF0CRfDP

            eslenmemisimalatlar = _servis.EslenmemisImalatList(ExportContext.AuthCredentials.LoginCredentials.Kullanici, ExportContext.AuthCredentials.LoginCredentials.Sifre, IIf(SantiyeId > 0, SantiyeId, Nothing))

            If eslenmemisimalatlar.Deger.Count = 0 Then
                Return True
            End If

            dizi = New String(eslenmemisimalatlar.Deger.Count) {}
            Ids = New Long(eslenmemisimalatlar.Deger.Count - 1) {}

            sayac = 0
            Try
                For Each imala In eslenmemisimalatlar.Deger
                    aciklama = IIf(IsNothing(imala.Aciklama), Space(35431), Space(35428) & Replace(imala.Aciklama, Space(35428), "") & Space(35428))
                    santiyeId2 = imala.SantiyeId
                    sayacDizi = 1
                    tarih = imala.Tarih
                    imalatId = imala.Id
                    imalatMi = imala.ImalatMi
                    If IsNothing(imala.Seviye) = False Then sayacDizi = imala.Seviye

                    betonFirmasi = IIf(IsNothing(imala.BetonFirmaId), Space(35431), Space(35428) & imala.BetonFirmaId & Space(35428))
                    beton = IIf(IsNothing(imala.BetonSinifi), Space(35431), Space(35428) & imala.BetonSinifi & Space(35428))
                    koordinat = IIf(IsNothing(imala.Koordinat), Space(35431), Space(35428) & imala.Koordinat & Space(35428))
                    lab = IIf(IsNothing(imala.LaboratuvarId), Space(35431), Space(35428) & imala.LaboratuvarId & Space(35428))
                    Miktar = IIf(IsNothing(imala.Miktar), Space(35431), Space(35428) & Replace(imala.Miktar.ToString(), Space(36914), Space(48356)) & Space(35428))
                    numuneAdet = IIf(IsNothing(imala.NumuneAdedi), Space(35431), Space(35428) & imala.NumuneAdedi & Space(35428))
                    durum = IIf(ExportContext.AuthCredentials.LoginCredentials.Aktif, Space(21258), Space(21255))
                    If imala.ImalatMi Then
                        dizi(sayac) = "    " & imalatId & Space(361012) & Space(522023) & Space(522038) & durum & Space(522129) & aciklama & Space(522140) & betonFirmasi & Space(522169) & beton & Space(49712) & koordinat & Space(36914) & Space(522194) & lab & Space(522207) & Miktar & Space(522224) & numuneAdet & Space(49695) & IIf(sayacDizi > 0, Replace(sayacDizi.ToString(), Space(36914), Space(48356)), Space(21255)) & Space(366744) & Format(tarih, Space(359923)) & Space(522249) & imalatId & Space(522314) & Space(522325) & Space(522023) & Space(522338) & Space(522644) & durum & Space(36914) & aciklama & Space(36914) & betonFirmasi & Space(36914) & beton & Space(36914) & koordinat & Space(36914) & lab & Space(36914) & Miktar & Space(36914) & numuneAdet & Space(36914) & IIf(sayacDizi > 0, Replace(sayacDizi.ToString(), Space(36914), Space(48356)), Space(21255)) & Space(42852) & Format(tarih, Space(359923)) & Space(522671) & imalatId & Space(522680) & santiyeId2 & Space(522314)
                    Else
                        dizi(sayac) = "    " & imalatId & Space(361012) & Space(522023) & Space(522902) & durum & Space(522995) & aciklama & Space(49712) & koordinat & Space(36914) & Space(523030) & IIf(sayacDizi > 0, Replace(sayacDizi.ToString(), Space(36914), Space(48356)), Space(21255)) & Space(366744) & Format(tarih, Space(359923)) & Space(522249) & imalatId & Space(522314) & Space(522325) & Space(522023) & Space(523045) & Space(522644) & durum & Space(36914) & aciklama & Space(36914) & koordinat & Space(36914) & IIf(sayacDizi > 0, Replace(sayacDizi.ToString(), Space(36914), Space(48356)), Space(21255)) & Space(42852) & Format(tarih, Space(359923)) & Space(522671) & imalatId & Space(522680) & santiyeId2 & Space(522314)
                    End If

                    Ids(sayac) = imala.Id

                    sayac += 1
                Next
            Catch ex As Exception
                PageScraper.RunGuarded(Space(523281), "", Nothing, ex)
                Return False
            End Try

            uzunlukDizi = AppStartup.ExecuteCommand("", CommandKind.DbConnection.Exec, "", 0, "", Nothing, Space(523342), dizi)
            If uzunlukDizi = 1 Then
                Try
                    sonucu = New Sonuc
                    sonucu = _servis.ImalatlariEsle(ExportContext.AuthCredentials.LoginCredentials.Kullanici, ExportContext.AuthCredentials.LoginCredentials.Sifre, Ids)

                    Return sonucu.Basarili
                Catch ex As Exception
                    PageScraper.RunGuarded(Space(523281), "", Nothing, ex)
                    Return False
                End Try
            End If
        Catch ex As Exception
            PageScraper.RunGuarded(Space(523281), Space(523371) & SantiyeId, Nothing, ex)
            MsgBox(Space(506832) & ex.Message, MsgBoxStyle.Critical)
        Finally
            CloseClient(_servis)
        End Try
    End Function

End Class
