' Fetches a list of sample records for a report user from a SOAP report service, turns each record
' into one text row and hands all rows to a command runner, returning a flag for the outcome. The
' user comes from BuildReportUser, and the HTTP binding is configured before the endpoint and
' client are built, so the service call uses those settings. The client is closed in a Finally
' before the reply is read, and while the rows are built a splash screen shows progress. Failures
' are logged through PageScraper.RunGuarded, and an exception caught by the outer handler leaves
' the result at its default False.
Imports System.ServiceModel
Imports DevExpress.XtraSplashScreen

Partial Public NotInheritable Class BuildingReportSender

    Private Shared Function ExportSampleReport() As Boolean
        Dim Sonuc As Boolean
        Try
            Dim YapDenkull = New SelroTor.Servis_brirador.YapDenRaporKullanici
            ' When QuartzHolder.IsMissing reports no usable user, the method returns a stored flag
            ' at once, and no binding, client or service call is made.
            YapDenkull = BuildReportUser()
            If QuartzHolder.IsMissing(YapDenkull) Then
                Return EmbeddedData.ReadInt32(193944) <> 0
            End If

            ' Both helpers apply stored values to the binding before ReportServicesClient is
            ' constructed from it, so the call runs with those settings.
            Dim Baglanti As BasicHttpBinding = PathHost.CreateBinding()
            SharedInstanceHolder006.Configure(Baglanti, EmbeddedData.ReadInt32(193948))
            InstanceHolder73.Configure(Baglanti, EmbeddedData.ReadInt32(193952))
            Dim EndPoint As EndpointAddress = EndpointFactory.Create(_serviceAddress)
            Dim Servis As New ReportServicesClient(Baglanti, EndPoint)
            Dim SonucNumuneNo As New SelroTor.Servis_brirador.SonucOfArrayOfYapDenRaporNumunenoD3WTrpqc

            Try
                ' An exception from NumuneNoListesi still closes the client in the Finally, then
                ' reaches the outer Catch, so the method logs it and returns False.
                SonucNumuneNo = Servis.NumuneNoListesi(YapDenkull)
            Finally
                SiteNoteSync.CloseClient(Servis)
            End Try
            ' Tests whether Aciklama compares equal to an empty string (SharedHolder048.Compare,
            ' with a stored flag as third argument) and whether Basarili matches a stored value.
            ' When both tests match, the message is logged and shown to the user, and processing
            ' then goes on to build rows either way.
            If (If(SharedHolder048.Compare(SonucNumuneNo.Aciklama, "", EmbeddedData.ReadInt32(193956) <> 0) = EmbeddedData.ReadInt32(193960), 1, 0) = EmbeddedData.ReadInt32(193964)) And (If(SonucNumuneNo.Basarili, 1, 0) = EmbeddedData.ReadInt32(193968)) Then
                PageScraper.RunGuarded(ResourceStrings2.GetString2(765111), NickelHolder.Join(ResourceStrings2.GetString2(763541), SonucNumuneNo.Aciklama), Nothing, ErrorHolder.Error)
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(NickelHolder.Join(ResourceStrings2.GetString2(501382), SonucNumuneNo.Aciklama), CType(EmbeddedData.ReadInt32(193972), MsgBoxStyle), SessionSettings.Value)
            End If
            ' Cevap has one slot per record in Deger plus a stored extra amount. If Deger is
            ' Nothing, the LINQ Count() call throws here, and the outer Catch logs it.
            Dim Cevap As String() = StringArrayFactory.CreateArray(SonucNumuneNo.Deger.Count() + EmbeddedData.ReadInt32(193976))
            Dim Cevapyazildimi As Boolean
            Try
                Dim Sayi As Integer = EmbeddedData.ReadInt32(193980)
                For Each SonucNumune As SelroTor.Servis_brirador.YapDenRaporNumuneno In SonucNumuneNo.Deger
                    ' The progress text is put together from five parts: a label, the current
                    ' Sayi, a label, the total record count from RaporNumuneArrayHelper, and a
                    ' closing label. It is set as the splash screen's description on each pass.
                    Dim Bekleme As SplashScreenManager = Sorrel.GetManager()
                    Dim Parcalar As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(193988))
                    Parcalar(EmbeddedData.ReadInt32(193992)) = ResourceStrings2.GetString2(765174)
                    Parcalar(EmbeddedData.ReadInt32(193996)) = InstanceHolder02.ToText(Sayi)
                    Parcalar(EmbeddedData.ReadInt32(194000)) = ResourceStrings2.GetString2(272940)
                    Parcalar(EmbeddedData.ReadInt32(194004)) = InstanceHolder02.ToText(RaporNumuneArrayHelper.GetLength(SonucNumuneNo.Deger))
                    Parcalar(EmbeddedData.ReadInt32(194008)) = ResourceStrings2.GetString2(43269)
                    InstanceHolder912.SetDescription(Bekleme, Cobalt.Combine(Parcalar))

                    Dim Cesit As Integer?
                    Dim CesitTekrar As Integer?
                    ' The row array is sized from a stored value, and every index below must fall
                    ' inside it. An index outside that range throws, ending the loop in the inner
                    ' Catch.
                    Parcalar = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(194012))
                    ' The first half of the row pairs a label with each field. Lab, AnaNumuneNo,
                    ' the dates and other fields appear more than once, so every copy has to be
                    ' changed together.
                    Parcalar(EmbeddedData.ReadInt32(194016)) = ResourceStrings2.GetString2(765229)
                    Parcalar(EmbeddedData.ReadInt32(194020)) = InstanceHolder02.ToText(SonucNumune.Lab)
                    Parcalar(EmbeddedData.ReadInt32(194024)) = ResourceStrings2.GetString2(765330)
                    Parcalar(EmbeddedData.ReadInt32(194028)) = SonucNumune.AnaNumuneNo
                    Parcalar(EmbeddedData.ReadInt32(194032)) = ResourceStrings2.GetString2(765367)
                    ' AlimTarihi and TarihAlim both go through DefaultHolder38.ToDate and then the
                    ' same resource format string, so every date in the row shares one format.
                    Parcalar(EmbeddedData.ReadInt32(194036)) = CommandKind.FormatDate(DefaultHolder38.ToDate(SonucNumune.AlimTarihi), ResourceStrings2.GetString2(359923))
                    Parcalar(EmbeddedData.ReadInt32(194040)) = ResourceStrings2.GetString2(765452)
                    Parcalar(EmbeddedData.ReadInt32(194044)) = SonucNumune.Yer
                    Parcalar(EmbeddedData.ReadInt32(194048)) = ResourceStrings2.GetString2(765467)
                    Parcalar(EmbeddedData.ReadInt32(194052)) = SonucNumune.Ada
                    Parcalar(EmbeddedData.ReadInt32(194056)) = ResourceStrings2.GetString2(765482)
                    Parcalar(EmbeddedData.ReadInt32(194060)) = InstanceHolder02.ToText(SonucNumune.Lab)
                    Parcalar(EmbeddedData.ReadInt32(194064)) = ResourceStrings2.GetString2(765497)
                    Parcalar(EmbeddedData.ReadInt32(194068)) = SonucNumune.Personel
                    Parcalar(EmbeddedData.ReadInt32(194072)) = ResourceStrings2.GetString2(765522)
                    Parcalar(EmbeddedData.ReadInt32(194076)) = CommandKind.FormatDate(DefaultHolder38.ToDate(SonucNumune.TarihAlim), ResourceStrings2.GetString2(359923))
                    Parcalar(EmbeddedData.ReadInt32(194080)) = ResourceStrings2.GetString2(765549)
                    Parcalar(EmbeddedData.ReadInt32(194084)) = SonucNumune.MusteriNo
                    Parcalar(EmbeddedData.ReadInt32(194088)) = ResourceStrings2.GetString2(42007)
                    Parcalar(EmbeddedData.ReadInt32(194092)) = SonucNumune.Aciklama
                    Parcalar(EmbeddedData.ReadInt32(194096)) = ResourceStrings2.GetString2(765576)
                    Cesit = SonucNumune.Cesit
                    ' Cesit is nullable. When it has no value, the slot holds Nothing instead of
                    ' text, and Cobalt.Combine receives that Nothing.
                    Parcalar(EmbeddedData.ReadInt32(194100)) = If(SharedHolder6.HasValue(Cesit), InstanceHolder02.ToText(JadeHolder.GetValue(Cesit)), Nothing)
                    Parcalar(EmbeddedData.ReadInt32(194104)) = ResourceStrings2.GetString2(765595)
                    Parcalar(EmbeddedData.ReadInt32(194108)) = SonucNumune.CesitAdi
                    Parcalar(EmbeddedData.ReadInt32(194112)) = ResourceStrings2.GetString2(765622)
                    Parcalar(EmbeddedData.ReadInt32(194116)) = InstanceHolder02.ToText(SonucNumune.Lab)
                    Parcalar(EmbeddedData.ReadInt32(194120)) = ResourceStrings2.GetString2(765330)
                    Parcalar(EmbeddedData.ReadInt32(194124)) = SonucNumune.AnaNumuneNo
                    Parcalar(EmbeddedData.ReadInt32(194128)) = ResourceStrings2.GetString2(765651)
                    Parcalar(EmbeddedData.ReadInt32(194132)) = SonucNumune.AnaNumuneNo
                    ' From here on the values are repeated with the same resource string between
                    ' each pair instead of individual labels. A field added to the row would need
                    ' a value and a separator in this part as well.
                    Parcalar(EmbeddedData.ReadInt32(194136)) = ResourceStrings2.GetString2(40244)
                    Parcalar(EmbeddedData.ReadInt32(194140)) = CommandKind.FormatDate(DefaultHolder38.ToDate(SonucNumune.AlimTarihi), ResourceStrings2.GetString2(359923))
                    Parcalar(EmbeddedData.ReadInt32(194144)) = ResourceStrings2.GetString2(40244)
                    Parcalar(EmbeddedData.ReadInt32(194148)) = SonucNumune.CesitAdi
                    Parcalar(EmbeddedData.ReadInt32(194152)) = ResourceStrings2.GetString2(40244)
                    Parcalar(EmbeddedData.ReadInt32(194156)) = SonucNumune.Yer
                    Parcalar(EmbeddedData.ReadInt32(194160)) = ResourceStrings2.GetString2(40244)
                    Parcalar(EmbeddedData.ReadInt32(194164)) = SonucNumune.Ada
                    Parcalar(EmbeddedData.ReadInt32(194168)) = ResourceStrings2.GetString2(40244)
                    Parcalar(EmbeddedData.ReadInt32(194172)) = InstanceHolder02.ToText(SonucNumune.Lab)
                    Parcalar(EmbeddedData.ReadInt32(194176)) = ResourceStrings2.GetString2(40244)
                    Parcalar(EmbeddedData.ReadInt32(194180)) = SonucNumune.Personel
                    Parcalar(EmbeddedData.ReadInt32(194184)) = ResourceStrings2.GetString2(40244)
                    Parcalar(EmbeddedData.ReadInt32(194188)) = CommandKind.FormatDate(DefaultHolder38.ToDate(SonucNumune.TarihAlim), ResourceStrings2.GetString2(359923))
                    Parcalar(EmbeddedData.ReadInt32(194192)) = ResourceStrings2.GetString2(40244)
                    Parcalar(EmbeddedData.ReadInt32(194196)) = SonucNumune.MusteriNo
                    Parcalar(EmbeddedData.ReadInt32(194200)) = ResourceStrings2.GetString2(40244)
                    Parcalar(EmbeddedData.ReadInt32(194204)) = SonucNumune.Aciklama
                    Parcalar(EmbeddedData.ReadInt32(194208)) = ResourceStrings2.GetString2(40244)
                    CesitTekrar = SonucNumune.Cesit
                    ' This slot repeats the null check from the earlier Cesit slot, using a fresh
                    ' read of SonucNumune.Cesit.
                    Parcalar(EmbeddedData.ReadInt32(194212)) = If(SharedHolder6.HasValue(CesitTekrar), InstanceHolder02.ToText(JadeHolder.GetValue(CesitTekrar)), Nothing)
                    Parcalar(EmbeddedData.ReadInt32(194216)) = ResourceStrings2.GetString2(18070)
                    ' Sayi indexes Cevap. Its start value and step must keep it below the
                    ' array length (Deger count plus the added amount). An out-of-range index
                    ' ends the loop in the inner Catch, which logs it.
                    Cevap(Sayi) = Cobalt.Combine(Parcalar)
                    Sayi = Sayi + EmbeddedData.ReadInt32(194220)
                Next
                Dim Secim As Integer
                ' The finished rows in Cevap go to ExecuteCommand together with a command kind and
                ' other stored arguments, and the returned integer decides whether the write
                ' counts as failed.
                Secim = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(194228), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(194232), "", Nothing, ResourceStrings2.GetString2(763852), Cevap)
                ' When Secim is below a stored threshold, the write is marked as failed, and the
                ' log entry gets Cevap attached for context.
                If Secim < EmbeddedData.ReadInt32(194236) Then
                    Cevapyazildimi = EmbeddedData.ReadInt32(194240) <> 0
                    PageScraper.RunGuarded(ResourceStrings2.GetString2(765111), ResourceStrings2.GetString2(765921), Cevap, ErrorHolder.Error)
                End If
            Catch ex As Exception
                ' Setting the same failure flag here makes an exception from row building or from
                ' the command give the same result as a low Secim.
                Cevapyazildimi = EmbeddedData.ReadInt32(194240) <> 0
                PageScraper.RunGuarded(ResourceStrings2.GetString2(765111), "", Nothing, ex)
            End Try

            ' Cevapyazildimi is assigned only inside the Secim check and in the inner Catch,
            ' which logs an exception from the loop or the command and counts it as a failed
            ' write. Otherwise it keeps its default False.
            Sonuc = If(Cevapyazildimi, 1, 0) = EmbeddedData.ReadInt32(194244)
        Catch ex As Exception
            ' This handler catches failures from binding setup, the service call and the Deger
            ' count, logs them without a message, and leaves Sonuc at False.
            PageScraper.RunGuarded(ResourceStrings2.GetString2(765111), "", Nothing, ex)
        End Try
        Return Sonuc
    End Function
End Class
