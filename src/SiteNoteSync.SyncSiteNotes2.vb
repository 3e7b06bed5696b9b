' Sends locally stored site notes to a remote service one row at a time, records each outcome in
' the local database, and stops at the first failure it cannot tolerate. SyncSiteNotes2 first
' checks that a user name, password and user id are present. It then queries local rows,
' optionally limited to one site, and opens a service client. For each row it fills a service note
' object, calls the create operation when the note's Id is zero and the update operation
' otherwise, and runs a local command for the row on success. A progress form is shown before the
' loop and closed on every path after it, and the client is passed to CloseClient in the Finally
' block.
Partial Public NotInheritable Class SiteNoteSync
    ''' <summary>
    ''' Pushes local site notes to the mobile service one row at a time. Only a full pass returns
    ''' True.
    ''' </summary>
    Public Shared Function SyncSiteNotes2(parentForm As DevExpress.XtraEditors.XtraForm, Optional siteId As Integer = 0) As Boolean
        Dim client As ServerServiceClient = Nothing
        Try
            Dim serverAddress = ExportContext.AuthCredentials.LoginCredentials.ServerAddress

            ' An empty user name or password, or a zero user id, ends the call with False before
            ' any query runs or any client exists. The client is then still Nothing when the
            ' Finally block passes it to CloseClient.
            If (SharedHolder048.Compare(ExportContext.AuthCredentials.LoginCredentials.UserName, "", False) = 0) Or
            (SharedHolder048.Compare(ExportContext.AuthCredentials.LoginCredentials.Password, "", False) = 0) Or
            (ExportContext.AuthCredentials.UserId = 0) Then Return False
            ' The site filter text is appended only when siteId is above zero. With the default 0
            ' the middle part is an empty string, so the query is not limited to one site.
            Dim table = AppStartup.QueryTable(DefaultHolder55.AsText(InstanceHolder162.Append(InstanceHolder162.Append(StringTable.GetString(514869), SharedHolder051.Map(siteId > 0, NickelHolder.Join(StringTable.GetString(515895), InstanceHolder02.Format(siteId)), "")), StringTable.GetString(515946))), CommandKind.DbConnection.Local, "", 0)
            Dim binding = PathHost.CreateBinding()
            Dim address = EndpointAddressFactory.Create(EndpointUrl)
            client = New ServerServiceClient(binding, address)
            ' The client is already built at this point, so an empty result still goes through
            ' Finally and CloseClient before False is returned. The progress form is opened only
            ' when there is at least one row.
            If (PhotoHolder117.Count(SharedInstanceHolder062.Rows(table)) > 0) Then
                JuniperHolder.ShowForm(parentForm, ColumnTypeCatalog.FromHandle(UsedTypeFourHandles.TypeHandleOfUsedTypeFour()), True, True, False)
            Else
                Return False
            End If
            ' The upper bound is evaluated once when the loop starts, giving one pass per queried
            ' row, in order.
            For index = 0 To PhotoHolder117.Count(SharedInstanceHolder062.Rows(table)) - 1
                Dim splash = Sorrel.Current()
                Dim parts = StringArrayFactory.CreateArray(5)
                parts(0) = StringTable.GetString(516003)
                ' The progress text shows the zero-based row index and the last index, so for
                ' three rows it counts from 0 up to 2.
                parts(1) = InstanceHolder02.Format(index)
                parts(2) = StringTable.GetString(272940)
                parts(3) = InstanceHolder02.Format(PhotoHolder117.Count(SharedInstanceHolder062.Rows(table)) - 1)
                parts(4) = StringTable.GetString(43269)
                InstanceHolder912.SetDescription(splash, Cobalt.Concat(parts))

                ' A fresh note object for each row carries the login user name and password with
                ' every call, alongside the row's fields.
                Dim Val = New SelroTor.ServisYapDenMobil.SantiyeNot
                Val.KullaniciAdi = ExportContext.AuthCredentials.LoginCredentials.UserName
                Val.Sifre = ExportContext.AuthCredentials.LoginCredentials.Password
                Val.Aciklama = FieldReader.Cut(DefaultHolder55.AsText(SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(20632))), 1, 500)
                ' Optional columns are copied only when they are not DBNull, so otherwise those
                ' properties keep the values the new object starts with. The site id and the
                ' completed flag on the following lines are converted without such a check.
                If (SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(514286)) Is DBNull.Value) = False Then
                    Val.HatirlatmaTarihi = SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(514286))
                End If
                If (SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(88198)) Is DBNull.Value) = False Then
                    Val.KayitTarihi = SharedHolder021.ToDate(SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(88198)))
                End If
                If (SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(509356)) Is DBNull.Value) = False Then
                    Val.KaydedenId = SharedHolder523.ToNullable(InstanceHolder70.Convert2(SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(509356))))
                End If
                Val.SantiyeId = DefaultHolder57.ToLong(SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(509389)))
                Val.Tamamlandi = PhotoHolder073.ToBool(SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(322808)))
                If (SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(89925)) Is DBNull.Value) = False Then
                    Val.Id = DefaultHolder57.ToLong(SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(89925)))
                End If

                ' Val.Id decides which call is made: zero takes the create operation, and any
                ' other value takes the update operation.
                If Val.Id = 0 Then
                    Dim Siz = New SelroTor.ServisYapDenMobil.SonucOflong
                    Siz = client.SantiyeNotKaydet(Val)
                    ' On success, the value returned in Siz.Deger is combined with the row's key
                    ' column into a local command that runs against the local connection.
                    If Siz.Basarili Then
                        Dim SonId = AppStartup.ExecuteCommand(DefaultHolder55.AsText(InstanceHolder162.Append(NickelHolder.Join(NickelHolder.Join(StringTable.GetString(516056), IdFormatter.Format(Siz.Deger)), StringTable.GetString(509481)), SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(20649)))), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Value)
                    Else
                        ' A failure whose Aciklama matches the string-table text under a
                        ' case-insensitive comparison is tolerated. A different local command runs
                        ' for the row and the loop moves on.
                        If SlotHolder011.Matches(Siz.Aciklama, StringTable.GetString(505830), CompareMethod.Text) Then
                            Dim SonId = AppStartup.ExecuteCommand(DefaultHolder55.AsText(InstanceHolder162.Append(StringTable.GetString(516137), SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(20649)))), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Value)
                        Else
                            ' Any other failure builds a message from one row column, the note
                            ' text and Val.Id, logs it together with the service's Aciklama, shows
                            ' two yes/no prompts, closes the progress form and returns False. Rows
                            ' after this one are not sent, while local commands already run for
                            ' earlier rows stay in place.
                            Dim Uyr = DefaultHolder55.AsText(InstanceHolder162.Append(InstanceHolder162.Append(InstanceHolder162.Append(InstanceHolder162.Append(InstanceHolder162.Append(InstanceHolder162.Append(StringTable.GetString(506161), SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(16747))), StringTable.GetString(20604)), StringTable.GetString(20609)), Val.Aciklama), StringTable.GetString(511156)), Val.Id))
                            Dim EkstraMesaj = PageScraper.RunGuarded(StringTable.GetString(516285), TextFormatter.Combine(Uyr, StringTable.GetString(506234), Siz.Aciklama), Nothing, ErrorHolder.Error)
                            Dim iso = MessageBoxHelper.ShowMessage(TextFormatter.Combine(StringTable.GetString(511230), Uyr, StringTable.GetString(516334)), MsgBoxStyle.YesNo, SessionSettings.Value)
                            Dim iso2 = MessageBoxHelper.ShowMessage(StringTable.GetString(516512), MsgBoxStyle.YesNo, SessionSettings.Value)
                            SharedHolder5.CloseForm(False)
                            Return False
                        End If
                    End If
                Else
                    ' The update path mirrors the create path, but no returned value is used here,
                    ' so success only runs a local command keyed by the row's key column.
                    Dim Siz = New SelroTor.ServisYapDenMobil.Sonuc
                    Siz = client.SantiyeNotGuncelle(Val)
                    If Siz.Basarili Then
                        Dim SonId = AppStartup.ExecuteCommand(DefaultHolder55.AsText(InstanceHolder162.Append(StringTable.GetString(516609), SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(20649)))), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Value)
                    Else
                        ' The same tolerated-failure rule and the same local command apply as on
                        ' the create path.
                        If SlotHolder011.Matches(Siz.Aciklama, StringTable.GetString(505830), CompareMethod.Text) Then
                            Dim SonId = AppStartup.ExecuteCommand(DefaultHolder55.AsText(InstanceHolder162.Append(StringTable.GetString(516137), SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(20649)))), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Value)
                        Else
                            ' The same stop-and-report handling applies as on the create path:
                            ' log, prompt twice, close the form and return False.
                            Dim Uyr = DefaultHolder55.AsText(InstanceHolder162.Append(InstanceHolder162.Append(InstanceHolder162.Append(InstanceHolder162.Append(InstanceHolder162.Append(InstanceHolder162.Append(StringTable.GetString(506161), SingletonHolder32.Field(ColumnAccessor.Row(SharedInstanceHolder062.Rows(table), index), StringTable.GetString(16747))), StringTable.GetString(20604)), StringTable.GetString(20609)), Val.Aciklama), StringTable.GetString(511156)), Val.Id))
                            Dim EkstraMesaj = PageScraper.RunGuarded(StringTable.GetString(516285), TextFormatter.Combine(Uyr, StringTable.GetString(506234), Siz.Aciklama), Nothing, ErrorHolder.Error)
                            Dim iso = MessageBoxHelper.ShowMessage(TextFormatter.Combine(StringTable.GetString(511230), Uyr, StringTable.GetString(516334)), MsgBoxStyle.YesNo, SessionSettings.Value)
                            Dim iso2 = MessageBoxHelper.ShowMessage(StringTable.GetString(516512), MsgBoxStyle.YesNo, SessionSettings.Value)
                            SharedHolder5.CloseForm(False)
                            Return False
                        End If
                    End If
                End If
            Next
            ' This is reached only when every row either succeeded or hit the tolerated failure,
            ' so it is the single path that returns True.
            SharedHolder5.CloseForm(False)
            Return True
        Catch ex As Exception
            ' Any exception from the query, the service calls or the field conversions lands here.
            ' It is logged, the progress form is closed, the exception message is shown in a
            ' critical box, and False is returned.
            Dim EkstraMesaj = PageScraper.RunGuarded(StringTable.GetString(516724), "", Nothing, ex)
            SharedHolder5.CloseForm(False)
            Dim iso = MessageBoxHelper.ShowMessage(NickelHolder.Join(StringTable.GetString(506832), InstanceHolder403.Message(ex)), MsgBoxStyle.Critical, SessionSettings.Value)
            Return False
        Finally
            ' This runs on every exit, including the early returns and the exception path, so the
            ' client reaches CloseClient whether or not it was created.
            CloseClient(client)
        End Try
    End Function
End Class
