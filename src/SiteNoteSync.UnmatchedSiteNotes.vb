Imports System.ServiceModel
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports HtmlAgilityPack
Imports SelroTor.ServisYapDenMobil

Partial Public NotInheritable Class SiteNoteSync

    Public Shared Function SyncSiteNotes(Optional ByVal filterId As Int64 = 0) As Boolean
        Dim binding As BasicHttpBinding
        Dim endpoint As EndpointAddress
        Dim client As ServerServiceClient = Nothing
        Dim result As SonucOfArrayOfSantiyeNotOF0CRfDP
        Dim sqlIndex As Int32
        Dim idIndex As Int32
        Dim syncedIds As Int64()
        Dim affected As Int32
        Dim sqlBatch As String()
        Dim userRef As Int32
        Dim parts As String()

        Try
            If SharedHolder048.Invoke(ExportContext.AuthCredentials.LoginCredentials.UserName, "", EmbeddedData.ReadInt32(149936) <> 0) = EmbeddedData.ReadInt32(149940) Or
                SharedHolder048.Invoke(ExportContext.AuthCredentials.LoginCredentials.Password, "", EmbeddedData.ReadInt32(149944) <> 0) = EmbeddedData.ReadInt32(149948) Or
                ExportContext.AuthCredentials.AccessLevel = EmbeddedData.ReadInt32(149952) Then
                Return EmbeddedData.ReadInt32(149956) <> 0
            End If

            binding = PathHost.Invoke()
            endpoint = EndpointAddressFactory.Invoke(EndpointUrl)
            client = New ServerServiceClient(binding, endpoint)

            result = New SonucOfArrayOfSantiyeNotOF0CRfDP
            result = client.EslenmemisSantiyeNotList(ExportContext.AuthCredentials.LoginCredentials.UserName, ExportContext.AuthCredentials.LoginCredentials.Password, CType(SharedHolder051.Map(filterId > EmbeddedData.ReadInt32(149960), filterId, Nothing), Long?))

            If result.Deger.Count = EmbeddedData.ReadInt32(149964) Then Return EmbeddedData.ReadInt32(149968) <> 0

            sqlBatch = StringArrayFactory.CreateArray(result.Deger.Count * EmbeddedData.ReadInt32(149972) + EmbeddedData.ReadInt32(149976))
            syncedIds = LongArrayFactory.CreateArray(result.Deger.Count + EmbeddedData.ReadInt32(149980) + EmbeddedData.ReadInt32(149984))

            sqlIndex = EmbeddedData.ReadInt32(149988)
            idIndex = EmbeddedData.ReadInt32(149992)

            Try
                For Each note As SantiyeNot In result.Deger

                    Dim description As String = DefaultHolder55.Invoke(SharedHolder051.Map(QuartzHolder.Invoke(note.Aciklama), StringTable.GetString2(35431), TextFormatter.Invoke(StringTable.GetString2(35428), TypeHolder78.Apply(note.Aciklama, StringTable.GetString2(35428), ""), StringTable.GetString2(35428))))

                    Dim recordDate As String = TextFormatter.Invoke(StringTable.GetString2(35428), AccessFlags.Format(note.KayitTarihi, StringTable.GetString2(524066)), StringTable.GetString2(35428))

                    Dim recorderId As Long? = note.KaydedenId
                    Dim recordedBy As String = DefaultHolder55.Invoke(SharedHolder051.Map(QuartzHolder.Invoke(note.KaydedenId), StringTable.GetString2(35431), TextFormatter.Invoke(StringTable.GetString2(35428), If(PhotoHolder041.Invoke(recorderId), IdFormatter.Invoke(QueueHost.Invoke(recorderId)), Nothing), StringTable.GetString2(35428))))

                    Dim reminderDate As String
                    If QuartzHolder.Invoke(note.HatirlatmaTarihi) Then
                        reminderDate = StringTable.GetString2(35431)
                    Else
                        reminderDate = TextFormatter.Invoke(StringTable.GetString2(35428), AccessFlags.Format(DefaultHolder38.Invoke(note.HatirlatmaTarihi), StringTable.GetString2(524066)), StringTable.GetString2(35428))
                    End If

                    Dim siteId As Int64 = note.SantiyeId
                    Dim noteId As Int64 = note.Id
                    Dim completed As Int32 = InstanceHolder70.Convert2(SharedHolder051.Map(note.Tamamlandi, StringTable.GetString2(21258), StringTable.GetString2(21255)))

                    Dim noteTable As DataTable = AppStartup.QueryTable(SharedHolder432.Invoke(StringTable.GetString2(524099), IdFormatter.Invoke(noteId), StringTable.GetString2(524196), IdFormatter.Invoke(noteId)), CType(EmbeddedData.ReadInt32(150000), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(150004))

                    recorderId = note.KaydedenId
                    Dim userTable As DataTable = AppStartup.QueryTable(NickelHolder.Invoke(StringTable.GetString2(524334), If(PhotoHolder041.Invoke(recorderId), IdFormatter.Invoke(QueueHost.Invoke(recorderId)), QuarryHolder.Text)), CType(EmbeddedData.ReadInt32(150008), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(150012))

                    If PhotoHolder117.Apply(SharedInstanceHolder062.Apply(userTable)) = EmbeddedData.ReadInt32(150016) Then
                        userRef = InstanceHolder70.Convert2(SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(userTable), EmbeddedData.ReadInt32(150020)), StringTable.GetString2(524538)))
                    Else
                        userRef = 0
                    End If

                    Dim noteRowCount As Int32 = PhotoHolder117.Apply(SharedInstanceHolder062.Apply(noteTable))

                    If noteRowCount = EmbeddedData.ReadInt32(150024) Then
                        parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(150028))
                        parts(EmbeddedData.ReadInt32(150032)) = StringTable.GetString2(524559)
                        parts(EmbeddedData.ReadInt32(150036)) = recordDate
                        parts(EmbeddedData.ReadInt32(150040)) = StringTable.GetString2(36914)
                        parts(EmbeddedData.ReadInt32(150044)) = description
                        parts(EmbeddedData.ReadInt32(150048)) = StringTable.GetString2(524797)
                        parts(EmbeddedData.ReadInt32(150052)) = IdFormatter.Invoke(noteId)
                        parts(EmbeddedData.ReadInt32(150056)) = StringTable.GetString2(524834)
                        parts(EmbeddedData.ReadInt32(150060)) = recordedBy
                        parts(EmbeddedData.ReadInt32(150064)) = StringTable.GetString2(524841)
                        parts(EmbeddedData.ReadInt32(150068)) = IdFormatter.Invoke(siteId)
                        affected = AppStartup.ExecuteCommand(Cobalt.Invoke(parts), CType(EmbeddedData.ReadInt32(150072), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(150076), "", Nothing, "", DefaultOptions.Value)
                        If affected < EmbeddedData.ReadInt32(150080) Then
                            Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(NickelHolder.Invoke(StringTable.GetString2(524924), IdFormatter.Invoke(noteId)), CType(EmbeddedData.ReadInt32(150084), MsgBoxStyle), SessionSettings.Value)
                            Return EmbeddedData.ReadInt32(150088) <> 0
                        End If

                        If If(SharedHolder048.Invoke(reminderDate, StringTable.GetString2(35431), EmbeddedData.ReadInt32(150092) <> 0) = EmbeddedData.ReadInt32(150096), 1, 0) = EmbeddedData.ReadInt32(150100) Then
                            affected = AppStartup.ExecuteCommand(DefaultHolder55.Invoke(
                                InstanceHolder162.Invoke(
                                InstanceHolder162.Invoke(
                                InstanceHolder162.Invoke(
                                NickelHolder.Invoke(
                                NickelHolder.Invoke(
                                NickelHolder.Invoke(
                                NickelHolder.Invoke(
                                NickelHolder.Invoke(
                                NickelHolder.Invoke(
                                NickelHolder.Invoke(
                                NickelHolder.Invoke(StringTable.GetString2(525023), reminderDate),
                                StringTable.GetString2(36914)),
                                description),
                                StringTable.GetString2(36914)),
                                InstanceHolder02.Invoke(affected)),
                                StringTable.GetString2(525245)),
                                InstanceHolder02.Invoke(completed)),
                                StringTable.GetString2(524834)),
                                SharedHolder051.Map(userRef > EmbeddedData.ReadInt32(150104), userRef, StringTable.GetString2(35431))),
                                StringTable.GetString2(524841)),
                                siteId)), CType(EmbeddedData.ReadInt32(150108), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(150112), "", Nothing, "", DefaultOptions.Value)
                            If affected < EmbeddedData.ReadInt32(150116) Then
                                MessageBoxHelper.ShowMessage(NickelHolder.Invoke(StringTable.GetString2(525274), IdFormatter.Invoke(noteId)), CType(EmbeddedData.ReadInt32(150120), MsgBoxStyle), SessionSettings.Value)
                                Return EmbeddedData.ReadInt32(150124) <> 0
                            End If
                        End If
                    ElseIf noteRowCount = EmbeddedData.ReadInt32(150128) Then
                        Dim existingState As String = DefaultHolder55.Invoke(SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(noteTable), EmbeddedData.ReadInt32(150132)), StringTable.GetString2(318078)))
                        Dim existingFlag As Int32 = InstanceHolder70.Convert2(SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(noteTable), EmbeddedData.ReadInt32(150136)), StringTable.GetString2(20649)))

                        If SharedHolder048.Invoke(existingState, StringTable.GetString2(131805), EmbeddedData.ReadInt32(150140) <> 0) = EmbeddedData.ReadInt32(150144) Then
                            sqlBatch(sqlIndex) = SharedHolder432.Invoke(StringTable.GetString2(525369), description, StringTable.GetString2(525440), IdFormatter.Invoke(noteId))
                            If SharedHolder048.Invoke(reminderDate, StringTable.GetString2(35431), EmbeddedData.ReadInt32(150148) <> 0) = EmbeddedData.ReadInt32(150152) Then
                                sqlBatch(sqlIndex + EmbeddedData.ReadInt32(150156)) = NickelHolder.Invoke(StringTable.GetString2(525471), InstanceHolder02.Invoke(existingFlag))
                            Else
                                parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(150164))
                                parts(EmbeddedData.ReadInt32(150168)) = StringTable.GetString2(525601)
                                parts(EmbeddedData.ReadInt32(150172)) = description
                                parts(EmbeddedData.ReadInt32(150176)) = StringTable.GetString2(361465)
                                parts(EmbeddedData.ReadInt32(150180)) = reminderDate
                                parts(EmbeddedData.ReadInt32(150184)) = StringTable.GetString2(361501)
                                parts(EmbeddedData.ReadInt32(150188)) = InstanceHolder02.Invoke(completed)
                                parts(EmbeddedData.ReadInt32(150192)) = StringTable.GetString2(525684)
                                parts(EmbeddedData.ReadInt32(150196)) = InstanceHolder02.Invoke(existingFlag)
                                sqlBatch(sqlIndex + EmbeddedData.ReadInt32(150160)) = Cobalt.Invoke(parts)
                            End If
                        ElseIf SharedHolder048.Invoke(existingState, StringTable.GetString2(131827), EmbeddedData.ReadInt32(150200) <> 0) = EmbeddedData.ReadInt32(150204) Then
                            sqlBatch(sqlIndex) = DefaultHolder55.Invoke(
                                InstanceHolder162.Invoke(
                                InstanceHolder162.Invoke(
                                InstanceHolder162.Invoke(
                                NickelHolder.Invoke(
                                NickelHolder.Invoke(
                                NickelHolder.Invoke(
                                NickelHolder.Invoke(
                                NickelHolder.Invoke(
                                NickelHolder.Invoke(StringTable.GetString2(525601), description),
                                StringTable.GetString2(361465)),
                                reminderDate),
                                StringTable.GetString2(361501)),
                                InstanceHolder02.Invoke(completed)),
                                StringTable.GetString2(361423)),
                                SharedHolder051.Map(userRef > EmbeddedData.ReadInt32(150208), userRef, StringTable.GetString2(35431))),
                                StringTable.GetString2(185115)),
                                existingFlag))
                        End If
                    ElseIf noteRowCount > EmbeddedData.ReadInt32(150212) Then
                        Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(525749), CType(EmbeddedData.ReadInt32(150216), MsgBoxStyle), SessionSettings.Value)
                        Return EmbeddedData.ReadInt32(150220) <> 0
                    End If

                    syncedIds(idIndex) = note.Id
                    idIndex += EmbeddedData.ReadInt32(150224)
                    sqlIndex += EmbeddedData.ReadInt32(150228)
                Next
            Catch loopEx As Exception
                Dim report As Object = PageScraper.RunGuarded(StringTable.GetString2(525856), NickelHolder.Invoke(StringTable.GetString2(523371), IdFormatter.Invoke(filterId)), Nothing, loopEx)
                Return EmbeddedData.ReadInt32(150236) <> 0
            End Try

            affected = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(150240), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(150244), "", Nothing, StringTable.GetString2(523342), sqlBatch)
            If affected = EmbeddedData.ReadInt32(150248) Then
                Try
                    Dim syncResult As New Sonuc
                    syncResult = client.SantiyeNotlariEsle(ExportContext.AuthCredentials.LoginCredentials.UserName, ExportContext.AuthCredentials.LoginCredentials.Password, syncedIds)
                    Return syncResult.Basarili
                Catch syncEx As Exception
                    Dim report As Object = PageScraper.RunGuarded(StringTable.GetString2(525856), NickelHolder.Invoke(StringTable.GetString2(523371), IdFormatter.Invoke(filterId)), Nothing, syncEx)
                    Return EmbeddedData.ReadInt32(150256) <> 0
                End Try
            End If
        Catch ex As Exception
            Dim report As Object = PageScraper.RunGuarded(StringTable.GetString2(525923), NickelHolder.Invoke(StringTable.GetString2(523371), IdFormatter.Invoke(filterId)), Nothing, ex)
            MessageBoxHelper.ShowMessage(NickelHolder.Invoke(StringTable.GetString2(506832), InstanceHolder403.Apply(ex)), CType(EmbeddedData.ReadInt32(150260), MsgBoxStyle), SessionSettings.Value)
        Finally
            CloseClient(client)
        End Try
    End Function


End Class
