' Sends locally stored payment rows to a remote web service and records each outcome back in the
' local database. SyncProgressPayments first checks the saved login and loads rows with a query
' that filterId can narrow. It then opens a ServerServiceClient and walks the rows one at a time,
' copying each non-null column into a Hakedis object. Depending on that object's Id it calls
' HakedisKaydet or HakedisGuncelle, then runs a local command chosen by the call's outcome, or
' logs the failure and shows it to the user. Progress goes to a splash screen description, and the
' client is passed to CloseClient in Finally on every exit path.
Partial Public NotInheritable Class SiteNoteSync

    Public Shared Function SyncProgressPayments(ownerForm As DevExpress.XtraEditors.XtraForm, Optional filterId As Integer = 0) As Boolean
        Dim result As Boolean
        Dim accountCode As String
        Dim binding As ServiceModel.BasicHttpBinding
        Dim table As DataTable
        Dim address As ServiceModel.EndpointAddress
        Dim affected As Integer
        Dim query As String
        Dim client As ServerServiceClient = Nothing
        Dim localId As Integer
        Dim payment As SelroTor.ServisYapDenMobil.Hakedis
        Dim index As Integer
        Dim insertResult As SelroTor.ServisYapDenMobil.SonucOflong
        Dim insertMessage As String
        Dim updateResult As SelroTor.ServisYapDenMobil.Sonuc
        Dim updateMessage As String
        Dim captionParts As String()
        Try
            accountCode = ExportContext.AuthCredentials.LoginCredentials.AccountCode
            ' The user name and password are compared with an empty string, and the account id
            ' with a stored constant. If any of the three tests matches, the method returns before
            ' any query runs or any service client is created.
            If SharedHolder048.Compare(ExportContext.AuthCredentials.LoginCredentials.UserName, "", EmbeddedData.ReadInt32(148524) <> 0) = EmbeddedData.ReadInt32(148528) Or SharedHolder048.Compare(ExportContext.AuthCredentials.LoginCredentials.Password, "", EmbeddedData.ReadInt32(148532) <> 0) = EmbeddedData.ReadInt32(148536) Or ExportContext.AuthCredentials.AccountId = EmbeddedData.ReadInt32(148540) Then
                ' Returning here skips the query and the service, but Finally still runs
                ' CloseClient while client is still Nothing.
                result = EmbeddedData.ReadInt32(148544) <> 0
                Return result
            End If
            ' The base query text is always used. The fragment carrying filterId is appended only
            ' when filterId is greater than a stored threshold, so the default of 0 is compared
            ' against that threshold like any other value.
            query = DefaultHolder55.ToText(InstanceHolder162.Concat(ResourceStrings2.GetString2(516751), SharedHolder051.Map((filterId > EmbeddedData.ReadInt32(148548)), NickelHolder.Append(ResourceStrings2.GetString2(517743), InstanceHolder02.Format(filterId)), "")))
            ' The whole result set is loaded into memory up front. Every later step reads rows
            ' from this table by index and does not query again per row.
            table = AppStartup.QueryTable(query, CType(EmbeddedData.ReadInt32(148552), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(148556))
            ' The binding and endpoint are built before the row count is known, so the client
            ' exists even when the method returns at the next check. Finally then closes it.
            binding = PathHost.CreateBinding()
            address = EndpointAddressFactory.Create(EndpointUrl)
            client = New ServerServiceClient(binding, address)
            ' The form is opened only when the row count exceeds a stored threshold. Otherwise the
            ' method returns with a stored result, and no service call is made.
            If PhotoHolder117.Count(SharedInstanceHolder062.Rows(table)) > EmbeddedData.ReadInt32(148560) Then
                JuniperHolder.ShowForm(ownerForm, ColumnTypeCatalog.FromHandle(UsedTypeFourHandles.TypeHandleOfUsedTypeFour()), EmbeddedData.ReadInt32(148564) <> 0, EmbeddedData.ReadInt32(148568) <> 0, EmbeddedData.ReadInt32(148572) <> 0)
            Else
                result = EmbeddedData.ReadInt32(148576) <> 0
                Return result
            End If

            ' Rows are visited by index, with stored values giving the start, the amount
            ' subtracted from the row count for the end, and the step. The same subtraction
            ' appears in the caption below.
            For index = EmbeddedData.ReadInt32(148580) To PhotoHolder117.Count(SharedInstanceHolder062.Rows(table)) - EmbeddedData.ReadInt32(148584) Step EmbeddedData.ReadInt32(148732)
                ' The default splash manager is fetched again on each pass. Its description is
                ' replaced with a caption built from five parts: fixed texts, the current index,
                ' and the row count less a stored offset.
                Dim splash As DevExpress.XtraSplashScreen.SplashScreenManager = Sorrel.GetDefault()
                captionParts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(148588))
                captionParts(EmbeddedData.ReadInt32(148592)) = ResourceStrings2.GetString2(517772)
                captionParts(EmbeddedData.ReadInt32(148596)) = InstanceHolder02.Format(index)
                captionParts(EmbeddedData.ReadInt32(148600)) = ResourceStrings2.GetString2(272940)
                captionParts(EmbeddedData.ReadInt32(148604)) = InstanceHolder02.Format(PhotoHolder117.Count(SharedInstanceHolder062.Rows(table)) - EmbeddedData.ReadInt32(148608))
                captionParts(EmbeddedData.ReadInt32(148612)) = ResourceStrings2.GetString2(43269)
                InstanceHolder912.SetDescription(splash, Cobalt.ConcatAll(captionParts))
                ' A new Hakedis is built for each row and carries the saved user name and
                ' password, so every service call authenticates on its own.
                payment = New SelroTor.ServisYapDenMobil.Hakedis
                payment.KullaniciAdi = ExportContext.AuthCredentials.LoginCredentials.UserName
                payment.Sifre = ExportContext.AuthCredentials.LoginCredentials.Password

                ' Each column test turns the DBNull check into 1 or 0 and compares it with a
                ' stored constant. A field is copied only when that flag matches, so columns left
                ' out keep whatever a new Hakedis starts with.
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(89925)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(148616) Then localId = InstanceHolder70.Convert2(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(16747)))
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(89925)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(148620) Then payment.Id = DefaultHolder57.ToInt64(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(89925)))
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(83104)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(148624) Then payment.BelediyeyeVerilmeTarihi = CType(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(83104)), Date?)
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(83558)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(148628) Then payment.DenetimYuzdesi = SharedHolder812.ToNumber(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(83558)))
                ' Durumu is not copied whole. The column is converted to text and cut to a stored
                ' start and length before it is sent.
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(60493)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(148632) Then payment.Durumu = FieldReader.Substring(DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(60493))), EmbeddedData.ReadInt32(148636), EmbeddedData.ReadInt32(148640))
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(517829)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(148644) Then payment.FaturaTarihiNosu = DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(517829)))
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(517842)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(148648) Then payment.HakedisNo = InstanceHolder70.Convert2(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(517842)))
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(84683)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(148652) Then payment.OnayTarihi = CType(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(84683)), Date?)
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(83358)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(148656) Then payment.Oran = SharedHolder812.ToNumber(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(83358)))
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(509389)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(148660) Then payment.SantiyeId = DefaultHolder57.ToInt64(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(509389)))
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(85222)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(148664) Then payment.TahsilatTarihi = CType(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(85222)), Date?)
                ' Tarih goes through ToDate, while the other date fields are cast straight to
                ' Date? with CType. The two paths can treat unusual column values differently.
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(20593)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(148668) Then payment.Tarih = SharedHolder021.ToDate(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(20593)))
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(83202)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(148672) Then payment.ToplamOran = SharedHolder812.ToNumber(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(83202)))
                If If(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(321294)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(148676) Then payment.Tutar = SharedHolder812.ToNumber(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(321294)))

                ' The branch depends only on payment.Id matching a stored constant. A row whose Id
                ' column was skipped above keeps the Id of a freshly built Hakedis and is judged
                ' on that value.
                If payment.Id = EmbeddedData.ReadInt32(148680) Then
                    insertResult = New SelroTor.ServisYapDenMobil.SonucOflong
                    ' The call's result replaces the empty SonucOflong created on the line above.
                    ' Only Basarili, Deger and Aciklama are read from it.
                    insertResult = client.HakedisKaydet(payment)
                    If insertResult.Basarili Then
                        ' When the call succeeds, the returned Deger is formatted and placed
                        ' between two fixed texts. The row's own key column is appended after
                        ' them, so the local command is tied to the exact row just sent.
                        affected = AppStartup.ExecuteCommand(DefaultHolder55.ToText(InstanceHolder162.Concat(NickelHolder.Append(NickelHolder.Append(ResourceStrings2.GetString2(517861), IdFormatter.Format(insertResult.Deger)), ResourceStrings2.GetString2(509481)), SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(20649)))), CType(EmbeddedData.ReadInt32(148684), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(148688), "", Nothing, "", DefaultOptions.Parameters)
                    Else
                        ' When the call fails, Aciklama is matched against a stored text using a
                        ' stored compare method. On a match, the same local command as the update
                        ' branch's matching case runs for this row.
                        If SlotHolder011.Matches(insertResult.Aciklama, ResourceStrings2.GetString2(505830), CType(EmbeddedData.ReadInt32(148692), CompareMethod)) Then
                            affected = AppStartup.ExecuteCommand(DefaultHolder55.ToText(InstanceHolder162.Concat(ResourceStrings2.GetString2(517932), SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(20649)))), CType(EmbeddedData.ReadInt32(148696), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(148700), "", Nothing, "", DefaultOptions.Parameters)
                        Else
                            ' The message names the row by its key column, HakedisNo and Id. It is
                            ' logged with the service's Aciklama and shown in a box; the loop then
                            ' moves on to the next row instead of stopping.
                            insertMessage = DefaultHolder55.ToText(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(ResourceStrings2.GetString2(506161), SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(16747))), ResourceStrings2.GetString2(20604)), ResourceStrings2.GetString2(20609)), payment.HakedisNo), ResourceStrings2.GetString2(511156)), payment.Id))
                            Dim SatirNo As Object = PageScraper.RunGuarded(ResourceStrings2.GetString2(518070), TextFormatter.Concat(insertMessage, ResourceStrings2.GetString2(506234), insertResult.Aciklama), Nothing, ErrorHolder.Error)
                            Dim sonuc1 As MsgBoxResult = MessageBoxHelper.ShowMessage(TextFormatter.Concat(ResourceStrings2.GetString2(511230), insertMessage, ResourceStrings2.GetString2(518125)), CType(EmbeddedData.ReadInt32(148704), MsgBoxStyle), SessionSettings.Value)
                        End If
                    End If

                Else
                    updateResult = New SelroTor.ServisYapDenMobil.Sonuc
                    ' Id is read from the column again here without the DBNull test used earlier.
                    ' This value, not the one set conditionally above, is what HakedisGuncelle
                    ' receives.
                    payment.Id = DefaultHolder57.ToInt64(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(89925)))
                    updateResult = client.HakedisGuncelle(payment)
                    If updateResult.Basarili Then
                        ' When the update succeeds, a different fixed command text is used, joined
                        ' to the same row key column as the insert branch.
                        affected = AppStartup.ExecuteCommand(DefaultHolder55.ToText(InstanceHolder162.Concat(ResourceStrings2.GetString2(518307), SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(20649)))), CType(EmbeddedData.ReadInt32(148708), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(148712), "", Nothing, "", DefaultOptions.Parameters)
                    Else
                        ' This failure handling mirrors the insert branch: the same stored match
                        ' text leads to the same local command, and any other failure is logged
                        ' and shown.
                        If SlotHolder011.Matches(updateResult.Aciklama, ResourceStrings2.GetString2(505830), CType(EmbeddedData.ReadInt32(148716), CompareMethod)) Then
                            affected = AppStartup.ExecuteCommand(DefaultHolder55.ToText(InstanceHolder162.Concat(ResourceStrings2.GetString2(517932), SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(20649)))), CType(EmbeddedData.ReadInt32(148720), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(148724), "", Nothing, "", DefaultOptions.Parameters)
                        Else
                            updateMessage = DefaultHolder55.ToText(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(ResourceStrings2.GetString2(506161), SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(table), index), ResourceStrings2.GetString2(16747))), ResourceStrings2.GetString2(20604)), ResourceStrings2.GetString2(20609)), payment.HakedisNo), ResourceStrings2.GetString2(511156)), payment.Id))
                            Dim SatirNo As Object = PageScraper.RunGuarded(ResourceStrings2.GetString2(518412), TextFormatter.Concat(updateMessage, ResourceStrings2.GetString2(506234), updateResult.Aciklama), Nothing, ErrorHolder.Error)
                            Dim sonuc1 As MsgBoxResult = MessageBoxHelper.ShowMessage(TextFormatter.Concat(ResourceStrings2.GetString2(511230), updateMessage, ResourceStrings2.GetString2(518125)), CType(EmbeddedData.ReadInt32(148728), MsgBoxStyle), SessionSettings.Value)
                        End If
                    End If
                End If

            Next
            ' The form opened before the loop is closed here after all rows are processed. The
            ' result is set from a stored constant only once every row has been handled without an
            ' exception.
            SharedHolder5.CloseForm(EmbeddedData.ReadInt32(148736) <> 0)
            result = EmbeddedData.ReadInt32(148740) <> 0
        Catch ex As Exception
            ' Any exception, including one raised by a service call, ends the loop, so later rows
            ' are not sent. Result was never assigned on this path and stays False.
            Dim SatirNo As Object = PageScraper.RunGuarded(ResourceStrings2.GetString2(518467), "", Nothing, ex)
            ' CloseForm is called here as well, so the form opened before the loop gets the same
            ' close call when a row throws.
            SharedHolder5.CloseForm(EmbeddedData.ReadInt32(148744) <> 0)
            Dim sonuc1 As MsgBoxResult = MessageBoxHelper.ShowMessage(NickelHolder.Append(ResourceStrings2.GetString2(506832), InstanceHolder403.GetMessage(ex)), CType(EmbeddedData.ReadInt32(148748), MsgBoxStyle), SessionSettings.Value)
        Finally
            ' Finally runs on every exit, including the early returns and the Catch. The client,
            ' or Nothing if it was never created, is always passed to CloseClient.
            CloseClient(client)
        End Try
        Return result
    End Function

End Class
