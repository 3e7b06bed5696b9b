' Submits locally recorded building, sample, report, concrete, steel and core data to a report web
' service and keeps a per-category timestamp of the last successful send. SubmitReport first calls
' TryLogin, which builds a user with BuildReportUser and calls Giris on a ReportServicesClient;
' only after that does it show a wait form and run the exports in a fixed order. Every step reads
' or writes ExportContext.AuthCredentials.UserSettings, so the login, the exports and the closing
' database command all share those credentials and timestamps.
Imports System.ServiceModel
Imports SelroTor.Servis_brirador
Imports DevExpress.XtraEditors
Partial Public NotInheritable Class BuildingReportSender
    ''' <summary>
    ''' Shared endpoint text, set once when the class is first used; TryLogin turns it into the
    ''' EndpointAddress for every login call.
    ''' </summary>
    Private Shared _serviceAddress As String = ResourceStrings2.GetString2(768484)
    ''' <summary>
    ''' Returns early with values read from EmbeddedData before the wait form is shown. Otherwise it
    ''' runs the whole export sequence and then returns False, whether or not the steps succeeded.
    ''' </summary>
    Public Shared Function SubmitReport(ByVal e As XtraForm) As Boolean
        Dim IslemTarih As Date
        Dim etkilenen As Integer
        Dim sorgu As String
        Try
            Dim parcalar As String()

            ' When IsDebuggerAttached is true, InstanceHolder12.Run is called and the user name
            ' and password are overwritten from resource strings; otherwise the method returns at
            ' once.
            If PhotoHolder046.IsDebuggerAttached() Then
                InstanceHolder12.Run()
                ExportContext.AuthCredentials.UserSettings.UserName = ResourceStrings2.GetString2(762564)
                ExportContext.AuthCredentials.UserSettings.Password = ResourceStrings2.GetString2(762575)
            Else
                Return EmbeddedData.ReadInt32(193068) <> 0
            End If

            ' TryLogin's result becomes 1 or 0 and is compared with an embedded value; on a match
            ' the method returns before any export or wait form.
            If If(TryLogin(), 1, 0) = EmbeddedData.ReadInt32(193072) Then
                Return EmbeddedData.ReadInt32(193076) <> 0
            End If

            JuniperHolder.ShowWaitForm(e, ColumnTypeCatalog.FromHandle(UsedTypeFourHandles.TypeHandleOfUsedTypeFour()), EmbeddedData.ReadInt32(193080) <> 0, EmbeddedData.ReadInt32(193084) <> 0, EmbeddedData.ReadInt32(193088) <> 0)


            ProtectedInstanceHolder050.SetCaption(Sorrel.GetDefault(), ResourceStrings2.GetString2(762584))
            InstanceHolder912.SetDescription(Sorrel.GetDefault(), ResourceStrings2.GetString2(762661))

            ' Laboratories and customers are exported first and stamp no timestamp; the customer
            ' result is kept in a local only.
            ExportLaboratories()

            Dim musteriGonderildi As Boolean = ExportCustomers()

            ' The time is taken before the send, so the stored LastBuildingTime marks when the
            ' send started, not when it finished.
            IslemTarih = ThistleHolder.GetNow()
            InstanceHolder912.SetDescription(Sorrel.GetDefault(), ResourceStrings2.GetString2(762706))


            ' The timestamp advances only when the send returns True. On failure the older value
            ' stays in UserSettings, and BuildReportUser passes it to the service at the next
            ' login.
            If SendBuildingReport() Then ExportContext.AuthCredentials.UserSettings.LastBuildingTime = IslemTarih


            InstanceHolder912.SetDescription(Sorrel.GetDefault(), ResourceStrings2.GetString2(762755))


            IslemTarih = ThistleHolder.GetNow()


            ' The same capture-then-stamp pattern as the building step, here for LastSampleNoTime.
            If ExportSampleReport() Then ExportContext.AuthCredentials.UserSettings.LastSampleNoTime = IslemTarih


            InstanceHolder912.SetDescription(Sorrel.GetDefault(), ResourceStrings2.GetString2(762808))


            IslemTarih = ThistleHolder.GetNow()


            If SubmitReportBatch() Then ExportContext.AuthCredentials.UserSettings.LastReportTime = IslemTarih


            InstanceHolder912.SetDescription(Sorrel.GetDefault(), ResourceStrings2.GetString2(762859))


            IslemTarih = ThistleHolder.GetNow()


            If ExportConcreteSamples() Then ExportContext.AuthCredentials.UserSettings.LastConcreteTime = IslemTarih


            InstanceHolder912.SetDescription(Sorrel.GetDefault(), ResourceStrings2.GetString2(762914))


            IslemTarih = ThistleHolder.GetNow()


            If SendSteelReport() Then ExportContext.AuthCredentials.UserSettings.LastSteelTime = IslemTarih

            InstanceHolder912.SetDescription(Sorrel.GetDefault(), ResourceStrings2.GetString2(762969))


            IslemTarih = ThistleHolder.GetNow()


            If SendCoreSampleReport() Then ExportContext.AuthCredentials.UserSettings.LastCoreTime = IslemTarih


            ' Builds an array that alternates resource text with each of the six Last*Time values,
            ' formatted with one shared format string, and ends with a closing piece.
            ' Cobalt.ConcatAll then joins it into a single command.
            parcalar = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(193092))
            parcalar(EmbeddedData.ReadInt32(193096)) = ResourceStrings2.GetString2(763024)
            parcalar(EmbeddedData.ReadInt32(193100)) = CommandKind.FormatDate(ExportContext.AuthCredentials.UserSettings.LastBuildingTime, ResourceStrings2.GetString2(19945))
            parcalar(EmbeddedData.ReadInt32(193104)) = ResourceStrings2.GetString2(763103)
            parcalar(EmbeddedData.ReadInt32(193108)) = CommandKind.FormatDate(ExportContext.AuthCredentials.UserSettings.LastSampleNoTime, ResourceStrings2.GetString2(19945))
            parcalar(EmbeddedData.ReadInt32(193112)) = ResourceStrings2.GetString2(763156)
            parcalar(EmbeddedData.ReadInt32(193116)) = CommandKind.FormatDate(ExportContext.AuthCredentials.UserSettings.LastReportTime, ResourceStrings2.GetString2(19945))
            parcalar(EmbeddedData.ReadInt32(193120)) = ResourceStrings2.GetString2(763203)
            parcalar(EmbeddedData.ReadInt32(193124)) = CommandKind.FormatDate(ExportContext.AuthCredentials.UserSettings.LastConcreteTime, ResourceStrings2.GetString2(19945))
            parcalar(EmbeddedData.ReadInt32(193128)) = ResourceStrings2.GetString2(763250)
            parcalar(EmbeddedData.ReadInt32(193132)) = CommandKind.FormatDate(ExportContext.AuthCredentials.UserSettings.LastSteelTime, ResourceStrings2.GetString2(19945))
            parcalar(EmbeddedData.ReadInt32(193136)) = ResourceStrings2.GetString2(763297)
            parcalar(EmbeddedData.ReadInt32(193140)) = CommandKind.FormatDate(ExportContext.AuthCredentials.UserSettings.LastCoreTime, ResourceStrings2.GetString2(19945))
            parcalar(EmbeddedData.ReadInt32(193144)) = ResourceStrings2.GetString2(35428)

            sorgu = Cobalt.ConcatAll(parcalar)

            ' The joined command runs through AppStartup.ExecuteCommand with a connection kind
            ' taken from embedded data.
            etkilenen = AppStartup.ExecuteCommand(sorgu, CType(EmbeddedData.ReadInt32(193148), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(193152), "", Nothing, "", DefaultOptions.Value)

        Catch ex As Exception
            ' Any exception in the sequence goes to RunGuarded with a message. Because
            ' CloseWaitForm sits after the Try block, the wait form is still closed.
            PageScraper.RunGuarded(ResourceStrings2.GetString2(763344), "", Nothing, ex)

        End Try

        SharedHolder5.CloseWaitForm(EmbeddedData.ReadInt32(193156) <> 0)

        Return False
    End Function

    ''' <summary>
    ''' Reports whether the service accepted the credentials, taken from the Basarili flag of the
    ''' Giris result. It returns False when an exception is thrown.
    ''' </summary>
    Private Shared Function TryLogin() As Boolean
        Try
            Dim uye As YapDenRaporKullanici

            uye = New YapDenRaporKullanici()

            uye = BuildReportUser()


            ' BuildReportUser can return Nothing after its own exception, and that value reaches
            ' this check.
            If QuartzHolder.IsMissing(uye) Then
                Return EmbeddedData.ReadInt32(193160) <> 0
            End If


            Dim binding As BasicHttpBinding
            Dim gidilecekadres As EndpointAddress
            Dim istemci As ReportServicesClient
            Dim sonuc As Servis_brirador.Sonuc

            ' A new binding, endpoint and client are created for each login; nothing is cached
            ' between calls.
            binding = PathHost.CreateBinding()

            gidilecekadres = EndpointAddressFactory.Create(_serviceAddress)

            istemci = New ReportServicesClient(binding, gidilecekadres)


            ' The Finally block closes the client even when Giris throws. That exception then
            ' falls through to the outer Catch, and the method returns False.
            Try
                sonuc = New Servis_brirador.Sonuc

                sonuc = istemci.Giris(uye)
            Finally
                SiteNoteSync.CloseClient(istemci)
            End Try

            ' Both the Aciklama comparison and Basarili must match embedded values before the
            ' service's explanation is shown in a message box.
            If If(SharedHolder048.Compare(sonuc.Aciklama, "", EmbeddedData.ReadInt32(193164) <> 0) = EmbeddedData.ReadInt32(193168), 1, 0) = EmbeddedData.ReadInt32(193172) And If(sonuc.Basarili, 1, 0) = EmbeddedData.ReadInt32(193176) Then
                MessageBoxHelper.ShowMessage(NickelHolder.Join(ResourceStrings2.GetString2(501382), sonuc.Aciklama), CType(EmbeddedData.ReadInt32(193180), MsgBoxStyle), SessionSettings.Value)
            End If

            Return sonuc.Basarili

        Catch ex As Exception
            PageScraper.RunGuarded(ResourceStrings2.GetString2(763344), "", Nothing, ex)

        End Try

        Return False
    End Function
    ''' <summary>
    ''' Fills a service user from the shared UserSettings credentials and the six last-send
    ''' timestamps.
    ''' </summary>
    Private Shared Function BuildReportUser() As Servis_brirador.YapDenRaporKullanici
        Try
            Dim uye As Servis_brirador.YapDenRaporKullanici

            uye = New Servis_brirador.YapDenRaporKullanici()


            ' If the comparison on either the user name or the password matches, the shared
            ' ReportUserHolder.ReportUser is returned instead of a newly filled user.
            If SharedHolder048.Compare(ExportContext.AuthCredentials.UserSettings.UserName, "", EmbeddedData.ReadInt32(193184) <> 0) = EmbeddedData.ReadInt32(193188) Or SharedHolder048.Compare(ExportContext.AuthCredentials.UserSettings.Password, "", EmbeddedData.ReadInt32(193192) <> 0) = EmbeddedData.ReadInt32(193196) Then
                Return ReportUserHolder.ReportUser
            End If


            uye.KullaniciAdi = ExportContext.AuthCredentials.UserSettings.UserName
            uye.Sifre = ExportContext.AuthCredentials.UserSettings.Password
            ' Each stored timestamp is wrapped as a nullable before it is assigned, because the
            ' service fields take nullable dates.
            uye.SonIslemZamaniBeton = DefaultHolder54.ToNullable(ExportContext.AuthCredentials.UserSettings.LastConcreteTime)
            uye.SonIslemZamaniCelik = DefaultHolder54.ToNullable(ExportContext.AuthCredentials.UserSettings.LastSteelTime)
            uye.SonIslemZamaniKarot = DefaultHolder54.ToNullable(ExportContext.AuthCredentials.UserSettings.LastCoreTime)
            uye.SonIslemZamaniNumuneNo = DefaultHolder54.ToNullable(ExportContext.AuthCredentials.UserSettings.LastSampleNoTime)
            uye.SonIslemZamaniRapor = DefaultHolder54.ToNullable(ExportContext.AuthCredentials.UserSettings.LastReportTime)
            uye.SonIslemZamaniYapi = DefaultHolder54.ToNullable(ExportContext.AuthCredentials.UserSettings.LastBuildingTime)
            ' The user type comes from an embedded value, not from UserSettings.
            uye.Turu = SharedHolder1514.ToNullable(EmbeddedData.ReadInt32(193200))

            Return uye

        Catch ex As Exception
            PageScraper.RunGuarded(ResourceStrings2.GetString2(763399), "", Nothing, ex)
        End Try

        ' Reached only after an exception, which RunGuarded has already handled.
        Return Nothing
    End Function

End Class
