Imports System.ServiceModel
Imports DevExpress.XtraSplashScreen
Imports SelroTor.Servis_brirador

Partial Public NotInheritable Class BuildingReportSender

    Private Shared Function SendCoreSampleReport() As Boolean
        Dim hataVar As Boolean
        Dim sonuc As Boolean
        Dim binding As BasicHttpBinding
        Dim address As EndpointAddress
        Dim cevap As SonucOfArrayOfYapDenRaporKarotD3WTrpqc
        Dim client As ReportServicesClient = Nothing
        Dim kul As YapDenRaporKullanici
        Dim tamsayi As Integer
        Dim karot As YapDenRaporKarot
        Dim kayit1 As Integer
        Dim kayit2 As Integer
        Dim k() As String
        Dim namune() As String
        Try
            kul = New YapDenRaporKullanici
            kul = BuildReportUser()
            If kul Is Nothing Then Return EmbeddedData.ReadInt32(194928) <> 0
            binding = servisAyar()
            binding.MaxReceivedMessageSize = EmbeddedData.ReadInt32(194932)
            binding.MaxBufferSize = EmbeddedData.ReadInt32(194936)
            address = New EndpointAddress(_serviceAddress)
            client = New ReportServicesClient(binding, address)
            cevap = New SonucOfArrayOfYapDenRaporKarotD3WTrpqc
            cevap = client.KarotListesi(kul)
            If (cevap.Aciklama = "") = CBool(EmbeddedData.ReadInt32(194948)) And cevap.Basarili = CBool(EmbeddedData.ReadInt32(194952)) Then
                PageScraper.RunGuarded(StringTable.GetString(766883), StringTable.GetString(763541) & cevap.Aciklama, Nothing, ErrorHolder.Error)
                MsgBox(StringTable.GetString(501382) & cevap.Aciklama, CType(EmbeddedData.ReadInt32(194956), MsgBoxStyle), SessionSettings.Value)
            End If
            Try
                For Each karot In cevap.Deger
                    ReDim k(karot.Numuneler.Count() + EmbeddedData.ReadInt32(194964) + EmbeddedData.ReadInt32(194968) - 1)
                    ReDim namune(karot.TNumuneler.Count() + EmbeddedData.ReadInt32(194972) + EmbeddedData.ReadInt32(194976) - 1)
                    tamsayi = EmbeddedData.ReadInt32(194980)
                    k(EmbeddedData.ReadInt32(194984)) = StringTable.GetString(766940) & karot.Lab & StringTable.GetString(765330) & karot.AnaNumuneNo & StringTable.GetString(35428)
                    k(EmbeddedData.ReadInt32(195012)) = StringTable.GetString(767009) & karot.Lab & StringTable.GetString(765330) & karot.AnaNumuneNo & StringTable.GetString(35428)
                    For Each nu As KarotNumune In karot.Numuneler
                        SplashScreenManager.Default.SetWaitFormDescription(StringTable.GetString(767088) & tamsayi & StringTable.GetString(272940) & cevap.Deger.Length & StringTable.GetString(43269))
                        tamsayi += EmbeddedData.ReadInt32(195068)
                        k(tamsayi) = StringTable.GetString(767145) & nu.AnaNumuneNo & StringTable.GetString(40244) & karot.BetonSinifi & StringTable.GetString(40244) & Format(karot.KarotTarih, StringTable.GetString(359923)) & StringTable.GetString(40244) & Format(karot.DokumTarihi, StringTable.GetString(359923)) & StringTable.GetString(40244) & karot.Lab & StringTable.GetString(40244) & nu.KarotNo & StringTable.GetString(40244) & nu.Blok & StringTable.GetString(40244) & nu.Layer & StringTable.GetString(40244) & nu.Axis & StringTable.GetString(40244) & nu.Eleman & StringTable.GetString(40244) & nu.Cap & StringTable.GetString(40244) & nu.Height.ToString().Replace(StringTable.GetString(36914), StringTable.GetString(48356)) & StringTable.GetString(40244) & nu.Average.ToString().Replace(StringTable.GetString(36914), StringTable.GetString(48356)) & StringTable.GetString(18070)
                    Next
                    tamsayi = EmbeddedData.ReadInt32(194980)
                    For Each nu As Tnumune In karot.TNumuneler
                        tamsayi += EmbeddedData.ReadInt32(195192)
                        namune(tamsayi) = StringTable.GetString(767411) & nu.AnaNumuneNo & StringTable.GetString(40244) & nu.Blok & StringTable.GetString(40244) & nu.Kat & StringTable.GetString(40244) & nu.Eleman & StringTable.GetString(40244) & nu.Yas & StringTable.GetString(40244) & nu.Aci & StringTable.GetString(40244) & nu.R & StringTable.GetString(40244) & nu.Wmin & StringTable.GetString(40244) & nu.Wort & StringTable.GetString(40244) & karot.Lab & StringTable.GetString(18070)
                    Next
                    kayit1 = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(195288), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(195292), "", Nothing, StringTable.GetString(767597), k)
                    If kayit1 < EmbeddedData.ReadInt32(195296) Then
                        hataVar = EmbeddedData.ReadInt32(195300) <> 0
                        PageScraper.RunGuarded(StringTable.GetString(766883), StringTable.GetString(766427) & karot.AnaNumuneNo, k, ErrorHolder.Error)
                    End If
                    kayit2 = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(195304), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(195308), "", Nothing, StringTable.GetString(767608), namune)
                    If kayit2 < EmbeddedData.ReadInt32(195312) Then
                        hataVar = EmbeddedData.ReadInt32(195316) <> 0
                        PageScraper.RunGuarded(StringTable.GetString(767623), StringTable.GetString(766427) & karot.AnaNumuneNo, namune, ErrorHolder.Error)
                    End If
                Next
            Catch ex As Exception
                hataVar = EmbeddedData.ReadInt32(195300) <> 0
                PageScraper.RunGuarded(StringTable.GetString(766883), "", Nothing, ex)
            End Try
            sonuc = (hataVar = CBool(EmbeddedData.ReadInt32(195324)))
        Catch ex As Exception
            PageScraper.RunGuarded(StringTable.GetString(766883), "", Nothing, ex)
        Finally
            SiteNoteSync.CloseClient(client)
        End Try
        Return sonuc
    End Function

End Class
