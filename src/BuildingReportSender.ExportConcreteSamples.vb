' Fetches records from the report service's BetonListesi for the user built by BuildReportUser,
' turns each record and its samples into text rows, and passes each record's rows to
' AppStartup.ExecuteCommand. The service is called once and the client is closed before any rows
' are built. A negative command result or any exception is logged through PageScraper.RunGuarded
' and makes the function return False.
Imports System.ServiceModel
Imports DevExpress.XtraSplashScreen
Imports SelroTor.Servis_brirador

Partial Public NotInheritable Class BuildingReportSender

    ''' <summary>
    ''' Returns True only when a user was built, the service call succeeded, and no record failed or
    ''' threw.
    ''' </summary>
    Private Shared Function ExportConcreteSamples() As Boolean
        Dim pas As Boolean = False
        Dim Bulun As Boolean = False
        Try
            Dim kullanici As YapDenRaporKullanici = New YapDenRaporKullanici
            ' A Nothing user ends the export before any service call is made.
            kullanici = BuildReportUser()
            If kullanici Is Nothing Then
                Return False
            End If
            Dim BasicHttpBinding As BasicHttpBinding = New BasicHttpBinding()
            ' Both limits are raised to Integer.MaxValue so a large response isn't rejected by the
            ' binding's default size caps.
            BasicHttpBinding.MaxBufferSize = Integer.MaxValue
            BasicHttpBinding.MaxReceivedMessageSize = Integer.MaxValue
            Dim servis As EndpointAddress = New EndpointAddress(_serviceAddress)
            Dim Cli As New ReportServicesClient(BasicHttpBinding, servis)
            Dim Sonuc = New SonucOfArrayOfYapDenRaporBetonD3WTrpqc
            ' Finally closes the client even if BetonListesi throws; that exception reaches the
            ' outer Catch, so pas stays False.
            Try
                Sonuc = Cli.BetonListesi(kullanici)
            Finally
                SiteNoteSync.CloseClient(Cli)
            End Try
            ' A non-empty Aciklama on a successful result is logged and shown to the user, but
            ' processing continues.
            If Sonuc.Aciklama <> "" And Sonuc.Basarili = True Then
                PageScraper.RunGuarded(StringTable.GetString(765950), StringTable.GetString(763541) & Sonuc.Aciklama, Nothing, ErrorHolder.Error)
                MsgBox(StringTable.GetString(501382) & Sonuc.Aciklama, MsgBoxStyle.Information, SessionSettings.Value)
            End If
            Try
                For Each bilgi As YapDenRaporBeton In Sonuc.Deger
                    ' The upper bound is Count+1: slot 0 holds the header and slots 1 to Count
                    ' hold one row per sample, so 3 samples give indices 0 to 4.
                    Dim dataArray(bilgi.Numuneler.Count + 1) As String
                    Dim satir As Integer = 0
                    dataArray(0) = StringTable.GetString(766007) & CStr(bilgi.Lab) & StringTable.GetString(765330) & bilgi.AnaNumuneNo & StringTable.GetString(35428)
                    For Each numune As BetonNumune In bilgi.Numuneler
                        ' satir is read before it is incremented, and the total shown is the
                        ' number of records, not samples.
                        SplashScreenManager.Default.SetWaitFormDescription(StringTable.GetString(766076) & CStr(satir) & StringTable.GetString(272940) & CStr(Sonuc.Deger.Length) & StringTable.GetString(43269))
                        satir += 1
                        ' CInt rounds Slump to the nearest integer, with halves going to even.
                        dataArray(satir) = StringTable.GetString(766133) & numune.AnaNumuneNo & StringTable.GetString(40244) & bilgi.BetonSinifi & StringTable.GetString(40244) & bilgi.BetonFirma & StringTable.GetString(40244) & bilgi.Miktar?.ToString() & StringTable.GetString(40244) & bilgi.Katki & StringTable.GetString(40244) & CStr(bilgi.Lab) & StringTable.GetString(40244) & bilgi.Tip & StringTable.GetString(40244) & numune.OrtamSicaklik.ToString().Replace(StringTable.GetString(36914), StringTable.GetString(48356)) & StringTable.GetString(40244) & numune.BetonSicaklik.ToString().Replace(StringTable.GetString(36914), StringTable.GetString(48356)) & StringTable.GetString(40244) & numune.Agirlik.ToString().Replace(StringTable.GetString(36914), StringTable.GetString(48356)) & StringTable.GetString(40244) & numune.Saat & StringTable.GetString(40244) & CStr(CInt(numune.Slump)) & StringTable.GetString(40244) & numune.Gun?.ToString() & StringTable.GetString(40244) & numune.Ort.ToString().Replace(StringTable.GetString(36914), StringTable.GetString(48356)) & StringTable.GetString(18070)
                    Next
                    ' A negative result flags this record as failed but moves on to the next one.
                    Dim secim As Integer = AppStartup.ExecuteCommand("", CommandKind.DbConnection.Satiral, "", eYapDenRaporTuru.benzersizkullanici, "", Nothing, StringTable.GetString(140730), dataArray)
                    If secim < 0 Then
                        Bulun = True
                        PageScraper.RunGuarded(StringTable.GetString(765950), StringTable.GetString(766427) & bilgi.AnaNumuneNo, dataArray, ErrorHolder.Error)
                    End If
                Next
            Catch ex As Exception
                ' An exception here skips every remaining record.
                Bulun = True
                PageScraper.RunGuarded(StringTable.GetString(765950), "", Nothing, ex)
            End Try
            ' pas is True only if no record was flagged.
            pas = (Bulun = False)
        Catch ex As Exception
            PageScraper.RunGuarded(StringTable.GetString(765950), "", Nothing, ex)
        End Try
        Return pas
    End Function
End Class
