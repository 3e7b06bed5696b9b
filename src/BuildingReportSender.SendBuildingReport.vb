Imports System.ServiceModel
Imports DevExpress.XtraSplashScreen
Imports Microsoft.VisualBasic.CompilerServices
Imports SelroTor

Partial Public NotInheritable Class BuildingReportSender
#Region "Pasif Yapı Tespiti"
    Private Shared Function SendBuildingReport() As Boolean
        Dim hasError As Boolean
        Dim result As Boolean
        Dim binding As BasicHttpBinding
        Dim address As EndpointAddress
        Dim response As Servis_brirador.SonucOfArrayOfYapDenRaporYapiD3WTrpqc
        Dim rows As String()
        Dim client As ReportServicesClient = Nothing
        Dim reportUser As Servis_brirador.YapDenRaporKullanici
        Dim rowIndex As Integer
        Dim affected As Integer
        Dim building As Servis_brirador.YapDenRaporYapi
        Try
            reportUser = New Servis_brirador.YapDenRaporKullanici
            reportUser = BuildReportUser()
            If IsNothing(reportUser) Then Return EmbeddedData.ReadInt32(193592) <> 0
            binding = New BasicHttpBinding()
            binding.MaxReceivedMessageSize = EmbeddedData.ReadInt32(193596)
            binding.MaxBufferSize = EmbeddedData.ReadInt32(193600)
            address = New EndpointAddress(_serviceAddress)
            client = New ReportServicesClient(binding, address)
            response = New Servis_brirador.SonucOfArrayOfYapDenRaporYapiD3WTrpqc
            response = client.YapiListesi(reportUser)
            If If(Operators.CompareString(response.Aciklama, "", EmbeddedData.ReadInt32(193604) <> 0) = EmbeddedData.ReadInt32(193608), 1, 0) = EmbeddedData.ReadInt32(193612) And If(response.Basarili, 1, 0) = EmbeddedData.ReadInt32(193616) Then
                PageScraper.RunGuarded("Cbofsec_Tip : Select2Combobox - ", StringTable.GetString(763541) & response.Aciklama, Nothing, ErrorHolder.Error)
                MsgBox("Yapı Listelerken Kontrol Hatası Oluştu : " & response.Aciklama, CType(EmbeddedData.ReadInt32(193620), MsgBoxStyle), SessionSettings.Value)
            End If
            rows = New String(response.Deger.Count() + EmbeddedData.ReadInt32(193624) - 1) {}
            Try
                rowIndex = EmbeddedData.ReadInt32(193628)
                For Each building In response.Deger
                    SplashScreenManager.Default.SetWaitFormDescription(StringTable.GetString(764432) & rowIndex & StringTable.GetString(272940) & response.Deger.Length & StringTable.GetString(43269))
                    rows(rowIndex) = StringTable.GetString(764483) & building.Lab & StringTable.GetString(764576) & building.Ada & StringTable.GetString(764597) & building.MusteriNo & StringTable.GetString(526643) & building.Adres & StringTable.GetString(764672) & building.MalSahibi & StringTable.GetString(764699) & building.Muteahhit & StringTable.GetString(764726) & If(building.Yibf.HasValue, CStr(building.Yibf.Value), Nothing) & StringTable.GetString(764743) & building.Belediye & StringTable.GetString(764768) & building.Sehir & StringTable.GetString(764787) & building.Idare & StringTable.GetString(764806) & building.Durum & StringTable.GetString(764825) & building.Lab & StringTable.GetString(764576) & building.Ada & StringTable.GetString(764852) & building.MusteriNo & StringTable.GetString(40244) & building.Ada & StringTable.GetString(40244) & building.Adres & StringTable.GetString(40244) & building.MalSahibi & StringTable.GetString(40244) & building.Muteahhit & StringTable.GetString(40244) & If(building.Yibf.HasValue, CStr(building.Yibf.Value), Nothing) & StringTable.GetString(40244) & building.Belediye & StringTable.GetString(40244) & building.Sehir & StringTable.GetString(40244) & building.Idare & StringTable.GetString(40244) & building.Durum & StringTable.GetString(40244) & building.Lab & StringTable.GetString(18070)
                    rowIndex += EmbeddedData.ReadInt32(193860)
                Next building
                affected = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(193868), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(193872), "", Nothing, StringTable.GetString(763852), rows)
                If affected < EmbeddedData.ReadInt32(193876) Then
                    hasError = EmbeddedData.ReadInt32(193880) <> 0
                    PageScraper.RunGuarded("Cbofsec_Tip : Select2Combobox - ", StringTable.GetString(765090), rows, ErrorHolder.Error)
                End If
            Catch ex As Exception
                hasError = True
                PageScraper.RunGuarded("Cbofsec_Tip : Select2Combobox - ", "", rows, ex)
            End Try
            result = If(hasError, 1, 0) = EmbeddedData.ReadInt32(193884)
        Catch ex As Exception
            PageScraper.RunGuarded("Cbofsec_Tip : Select2Combobox - ", "", Nothing, ex)
        Finally
            SiteNoteSync.CloseClient(client)
        End Try
        Return result
    End Function
#End Region

End Class
