Imports DevExpress.XtraReports.UI
Imports System.Drawing.Printing
Imports DevExpress.XtraSplashScreen
Imports System.Collections.Concurrent
Imports System.Runtime.CompilerServices
Imports DevExpress.Utils.Zip
Imports System.Windows
Imports DevExpress.XtraReports.Configuration
Imports SelroTor


Partial Public NotInheritable Class BuildingReportSender

    Private Overloads Shared Function SubmitReportBatch() As Boolean
        Dim result As Boolean
        Dim hata As Boolean
        Dim binding As ServiceModel.BasicHttpBinding
        Dim address As ServiceModel.EndpointAddress
        Dim raporlar As Servis_brirador.SonucOfArrayOfYapDenRaporRaporD3WTrpqc
        Dim raporekranlari As String()
        Dim servis As ReportServicesClient = Nothing
        Dim Kul As Servis_brirador.YapDenRaporKullanici
        Dim arrayno As Integer
        Dim ExportdetayID As Integer
        Dim Rapor As Servis_brirador.YapDenRaporRapor
        Try
            Kul = New Servis_brirador.YapDenRaporKullanici
            Kul = BuildReportUser()

            If IsNothing(Kul) Then result = False : Return result
            binding = New ServiceModel.BasicHttpBinding()
            binding.MaxBufferSize = EmbeddedData.ReadInt32(195404)
            binding.MaxReceivedMessageSize = EmbeddedData.ReadInt32(195408)
            address = New ServiceModel.EndpointAddress(_serviceAddress)
            servis = New ReportServicesClient(binding, address)
            raporlar = New Servis_brirador.SonucOfArrayOfYapDenRaporRaporD3WTrpqc
            raporlar = servis.RaporListesi(Kul)
            If raporlar.Aciklama <> "" And raporlar.Basarili = False Then
                PageScraper.RunGuarded(ResourceStrings2.GetString2(767690), ResourceStrings2.GetString2(763541) & raporlar.Aciklama, Nothing, ErrorHolder.Error)
                MsgBox(ResourceStrings2.GetString2(501382) & raporlar.Aciklama, CType(EmbeddedData.ReadInt32(195428), MsgBoxStyle), SessionSettings.Value)
            End If
            raporekranlari = New String(raporlar.Deger.Count) {}
            Try

                arrayno = 0
                For Each Rapor In raporlar.Deger
                    SplashScreenManager.Default.SetWaitFormDescription(ResourceStrings2.GetString2(767747) & arrayno & ResourceStrings2.GetString2(272940) & raporlar.Deger.Length & ResourceStrings2.GetString2(43269))
                    raporekranlari(arrayno) = ResourceStrings2.GetString2(767800) & Rapor.Lab & ResourceStrings2.GetString2(767895) & Rapor.AnaRaporNo & ResourceStrings2.GetString2(767930) & CDate(Rapor.RaporTarih).Tarihyazdir(ResourceStrings2.GetString2(359923)) & ResourceStrings2.GetString2(768009) & Rapor.AnaNumuneNo & ResourceStrings2.GetString2(765549) & Rapor.MusteriNo & ResourceStrings2.GetString2(765467) & Rapor.Ada & ResourceStrings2.GetString2(765482) & Rapor.Lab & ResourceStrings2.GetString2(768040) & Rapor.Yapan & ResourceStrings2.GetString2(768069) & Rapor.Onaylayan & ResourceStrings2.GetString2(42007) & Rapor.Aciklama & ResourceStrings2.GetString2(768096) & Rapor.BrNo & ResourceStrings2.GetString2(768113) & Rapor.RaporGun & ResourceStrings2.GetString2(768138) & Rapor.Cins & ResourceStrings2.GetString2(768155) & Rapor.CinsAdi & ResourceStrings2.GetString2(763722) & Rapor.Lab & ResourceStrings2.GetString2(767895) & Rapor.AnaRaporNo & ResourceStrings2.GetString2(768178) & Rapor.AnaNumuneNo & ResourceStrings2.GetString2(40244) & Rapor.AnaRaporNo & ResourceStrings2.GetString2(40244) & CDate(Rapor.RaporTarih).Tarihyazdir(ResourceStrings2.GetString2(359923)) & ResourceStrings2.GetString2(40244) & Rapor.MusteriNo & ResourceStrings2.GetString2(40244) & Rapor.Ada & ResourceStrings2.GetString2(40244) & Rapor.Yapan & ResourceStrings2.GetString2(40244) & Rapor.Onaylayan & ResourceStrings2.GetString2(40244) & Rapor.Aciklama & ResourceStrings2.GetString2(40244) & Rapor.BrNo & ResourceStrings2.GetString2(40244) & Rapor.RaporGun & ResourceStrings2.GetString2(40244) & Rapor.Cins & ResourceStrings2.GetString2(40244) & Rapor.CinsAdi & ResourceStrings2.GetString2(40244) & Rapor.Lab & ResourceStrings2.GetString2(18070)
                    arrayno += 1
                Next
                ExportdetayID = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(195716), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(195720), "", Nothing, ResourceStrings2.GetString2(763852), raporekranlari)
                If ExportdetayID < EmbeddedData.ReadInt32(195724) Then
                    hata = True
                    PageScraper.RunGuarded(ResourceStrings2.GetString2(767690), ResourceStrings2.GetString2(765921), raporekranlari, ErrorHolder.Error)
                End If
            Catch ex As Exception
                hata = True
                PageScraper.RunGuarded(ResourceStrings2.GetString2(767690), "", Nothing, ex)
            End Try

            result = (hata = False)
        Catch ex As Exception
            PageScraper.RunGuarded(ResourceStrings2.GetString2(767690), "", Nothing, ex)
        Finally
            SiteNoteSync.CloseClient(servis)
        End Try
        Return result
    End Function

End Class
