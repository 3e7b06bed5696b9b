Imports SelroTor.Utility.Utilities
Imports System.ServiceModel
Imports SelroTor.Servis_brirador
Partial Public NotInheritable Class BuildingReportSender

    Private Shared Function ExportLaboratories() As Boolean
        Dim Dialog As Boolean
        Dim binding As BasicHttpBinding
        Dim address As EndpointAddress
        Dim WebServis As SonucOfArrayOfYapDenRaporLabsD3WTrpqc
        Dim TextFields As String()
        Dim Kullanici As YapDenRaporKullanici
        Dim client As ReportServicesClient = Nothing
        Dim Durum As Integer
        Dim ReportDataDuzenlenenVeri As Integer
        Dim s As YapDenRaporLabs

        Try
            Kullanici = New YapDenRaporKullanici
            Kullanici = BuildReportUser()
            If IsNothing(Kullanici) Then
                Return False
            End If
            binding = New BasicHttpBinding()
            address = New EndpointAddress(_serviceAddress)

            client = New ReportServicesClient(binding, address)

            WebServis = New SonucOfArrayOfYapDenRaporLabsD3WTrpqc
            WebServis = client.LaboratuvarListesi(Kullanici)

            If (WebServis.Aciklama = "") = False And WebServis.Basarili = True Then
                PageScraper.RunGuarded(StringTable.GetString2(763472), StringTable.GetString2(763541) & WebServis.Aciklama, Nothing, ErrorHolder.Error)

                Dim questionresult As MsgBoxResult

                questionresult = MsgBox(StringTable.GetString2(501382) & WebServis.Aciklama, MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, SessionSettings.Value)
                If questionresult = MsgBoxResult.No Then Return False
            End If

            ReDim TextFields(WebServis.Deger.Count())
            Try
                Durum = 0
                For Each s In WebServis.Deger
                    TextFields(Durum) = StringTable.GetString2(763560) & s.Lab & StringTable.GetString2(763653) & s.LabName & StringTable.GetString2(763722) & s.Lab & StringTable.GetString2(763747) & s.Lab & StringTable.GetString2(42852) & s.LabName & StringTable.GetString2(18070)
                    Durum += 1
                Next

                ReportDataDuzenlenenVeri = AppStartup.ExecuteCommand("", AccessFlags.DbConnection.YPDS3, "", YPDS, "", Nothing, StringTable.GetString2(763852), TextFields)

                If ReportDataDuzenlenenVeri < YPDS Then
                    Dialog = True
                    PageScraper.RunGuarded(StringTable.GetString2(763472), StringTable.GetString2(763861), TextFields, ErrorHolder.Error)
                End If
            Catch ex As Exception
                Dialog = True
                PageScraper.RunGuarded(StringTable.GetString2(763472), "", Nothing, ex)
            End Try
            Return WebServis.Basarili AndAlso Not Dialog
        Catch ex As Exception
            PageScraper.RunGuarded(StringTable.GetString2(763472), "", Nothing, ex)
        Finally
            SiteNoteSync.CloseClient(client)
        End Try
    End Function
#Region "Müşteri"
    Private Shared Function ExportCustomers() As Boolean
        Dim Dialog As Boolean
        Dim binding As BasicHttpBinding
        Dim address As EndpointAddress
        Dim WebServis As SonucOfArrayOfYapDenRaporMusteriD3WTrpqc
        Dim TextFields As String()
        Dim Kullanici As YapDenRaporKullanici
        Dim client As ReportServicesClient = Nothing
        Dim Durum As Integer
        Dim ReportDataDuzenlenenVeri As Integer
        Dim s As YapDenRaporMusteri
        Try

            Kullanici = New YapDenRaporKullanici
            Kullanici = BuildReportUser()
            If IsNothing(Kullanici) Then Return False
            binding = New BasicHttpBinding()
            binding.MaxBufferPoolSize = AccessFlags.DbConnection.YPDS7
            binding.MaxReceivedMessageSize = AccessFlags.DbConnection.YPDS7
            address = New EndpointAddress(_serviceAddress)

            client = New ReportServicesClient(binding, address)

            WebServis = New SonucOfArrayOfYapDenRaporMusteriD3WTrpqc
            WebServis = client.MusteriListesi(Kullanici)

            If (WebServis.Aciklama = "") = False And WebServis.Basarili = True Then
                PageScraper.RunGuarded(StringTable.GetString2(763880), StringTable.GetString2(763541) & WebServis.Aciklama, Nothing, ErrorHolder.Error)
                Dim questionresult As MsgBoxResult
                questionresult = MsgBox(StringTable.GetString2(501382) & WebServis.Aciklama, MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2, SessionSettings.Value)
                If questionresult = MsgBoxResult.No Then Return False
            End If

            ReDim TextFields(WebServis.Deger.Count())
            Try
                Durum = 0
                For Each s In WebServis.Deger
                    TextFields(Durum) = StringTable.GetString2(763941) & s.Lab & StringTable.GetString2(764040) & s.MusteriNo & StringTable.GetString2(764073) & s.Unvan & StringTable.GetString2(764146) & s.Adres & StringTable.GetString2(764167) & s.Lab & StringTable.GetString2(764040) & s.MusteriNo & StringTable.GetString2(764194) & s.MusteriNo & StringTable.GetString2(40244) & s.Unvan & StringTable.GetString2(40244) & s.Adres & StringTable.GetString2(40244) & s.YdkNo & StringTable.GetString2(40244) & s.Lab & StringTable.GetString2(18070)
                    Durum += 1
                Next

                ReportDataDuzenlenenVeri = AppStartup.ExecuteCommand("", AccessFlags.DbConnection.YPDS3, "", YPDS, "", Nothing, StringTable.GetString2(763852), TextFields)

                If ReportDataDuzenlenenVeri < YPDS Then
                    Dialog = True
                    PageScraper.RunGuarded(StringTable.GetString2(763880), StringTable.GetString2(764350), TextFields, ErrorHolder.Error)
                End If
            Catch ex As Exception
                Dialog = True
                PageScraper.RunGuarded(StringTable.GetString2(763880), "", Nothing, ex)
            End Try
            Return Dialog = False
        Catch ex As Exception
            PageScraper.RunGuarded(StringTable.GetString2(763880), "", Nothing, ex)
        Finally
            SiteNoteSync.CloseClient(client)
        End Try

    End Function
#End Region

End Class
