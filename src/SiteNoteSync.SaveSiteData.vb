' Pushes locally queried site records to a remote web service, one row at a time. SaveSiteData
' first checks the login credentials. It then queries either the broad row set or a single site,
' opens a wait form, and builds a site object from each row. Rows with no stored id are created on
' the service and rows with one are updated; a second call then sends that row's dates. After each
' service reply a local command runs, chosen by success or by the reply text, and other failures
' are logged and shown in message boxes. Option Compare Text makes the = and Like string tests
' below case-insensitive.
Option Compare Text

Imports System.ServiceModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen

Partial Public NotInheritable Class SiteNoteSync 'Santiye
    ''' <summary>
    ''' Returns True after the loop finishes, or early when the prompt in the create branch returns
    ''' True. Returns False when credentials are incomplete, when the query yields no rows, or when
    ''' an exception is caught. A santiyeId of zero (the default) keeps the broader query; a
    ''' positive value switches two query fragments and appends the id as a filter.
    ''' </summary>
    Public Shared Function SaveSiteData(ownerForm As XtraForm, Optional santiyeId As Integer = 0) As Boolean
        Dim kullaniciKod As String
        Dim binding As BasicHttpBinding
        Dim sql As String
        Dim dt As DataTable
        Dim endpoint As EndpointAddress
        Dim client As ServerServiceClient = Nothing
        Dim etkilenen As Integer
        Try
            kullaniciKod = ExportContext.AuthCredentials.LoginCredentials.Kod
            ' Because Or is used, all three credential parts are checked, and any empty one ends
            ' the method before a query or client exists. Finally still calls CloseClient with
            ' client still Nothing.
            If ExportContext.AuthCredentials.LoginCredentials.KullaniciAdi = "" Or ExportContext.AuthCredentials.LoginCredentials.Sifre = "" Or ExportContext.AuthCredentials.Firma = 0 Then
                Return False
            End If
            ' The user code is concatenated into the query text. With santiyeId 42 the trailing
            ' fragment is followed by "42"; with 0 nothing is appended after the fixed fragments.
            sql = StringTable.GetString(504869) & kullaniciKod & StringTable.GetString(504898) & StringTable.GetString(504943) & StringTable.GetString(505459) &
                IIf(santiyeId > 0, StringTable.GetString(356112), StringTable.GetString(505514)) & StringTable.GetString(505607) &
                IIf(santiyeId > 0, StringTable.GetString(371914) & santiyeId, "")
            dt = AppStartup.QueryTable(sql, EmbeddedData.ReadInt32(146768), "", EmbeddedData.ReadInt32(146772))
            binding = New BasicHttpBinding()
            endpoint = New EndpointAddress(EndpointUrl)
            ' The client is created before the row count is checked, so the empty-result return
            ' below still passes through Finally and closes it.
            client = New ServerServiceClient(binding, endpoint)
            If dt.Rows.Count > 0 Then
                ' The wait form opens only when at least one row exists. It is closed on normal
                ' completion, on the early True return, and in Catch.
                SplashScreenManager.ShowForm(ownerForm, Type.GetTypeFromHandle(UsedTypeFourHandles.TypeHandleOfUsedTypeFour()), False, False, False)
            Else
                Return False
            End If
            For i As Integer = 0 To dt.Rows.Count - 1
                ' Progress text uses the zero-based index and the last index, so 5 rows show 0
                ' through 4 against 4.
                SplashScreenManager.Default.SetWaitFormDescription(StringTable.GetString(505614) & i & StringTable.GetString(272940) & (dt.Rows.Count - 1) & StringTable.GetString(43269))
                Dim santiyeve As New SelroTor.ServisYapDenMobil.Santiye
                santiyeve.KullaniciAdi = ExportContext.AuthCredentials.LoginCredentials.KullaniciAdi
                santiyeve.Sifre = ExportContext.AuthCredentials.LoginCredentials.Sifre
                ' This null check guards a value built from a different column, a separator
                ' string, and a truncated piece of the checked column.
                If dt.Rows(i)(StringTable.GetString(35404)) IsNot DBNull.Value Then
                    santiyeve.AdaParsel = dt.Rows(i)(StringTable.GetString(16747)).ToString & StringTable.GetString(19826) & Mid(dt.Rows(i)(StringTable.GetString(35404)).ToString, EmbeddedData.ReadInt32(146836), EmbeddedData.ReadInt32(146840))
                End If
                ' Mid with a start and length read from embedded data truncates the text. This
                ' column has no null check; ToString on DBNull gives an empty string, so Adi
                ' becomes empty rather than failing.
                santiyeve.Adi = Mid(dt.Rows(i)(StringTable.GetString(22989)).ToString, EmbeddedData.ReadInt32(146844), EmbeddedData.ReadInt32(146848))
                If dt.Rows(i)(StringTable.GetString(81584)) IsNot DBNull.Value Then
                    santiyeve.Adres = Mid(dt.Rows(i)(StringTable.GetString(81584)).ToString, EmbeddedData.ReadInt32(146856), EmbeddedData.ReadInt32(146860))
                End If
                If dt.Rows(i)(StringTable.GetString(505671)) IsNot DBNull.Value Then
                    santiyeve.Belediye = Mid(dt.Rows(i)(StringTable.GetString(505671)).ToString, EmbeddedData.ReadInt32(146868), EmbeddedData.ReadInt32(146872))
                End If
                Dim tPayi As Decimal = 0
                ' A newly created object has no DenetimYuzde, and GetValueOrDefault turns that
                ' into 0, which passes the <= 0 test. The row's percentage is then copied whenever
                ' its column is non-null.
                If santiyeve.DenetimYuzde.GetValueOrDefault() <= tPayi Then
                    If dt.Rows(i)(StringTable.GetString(78426)) IsNot DBNull.Value Then
                        santiyeve.DenetimYuzde = CDec(dt.Rows(i)(StringTable.GetString(78426)))
                    End If
                End If
                ' And evaluates both operands. The extra text is sent only when the column is
                ' non-null and the login marks it as required.
                If (dt.Rows(i)(StringTable.GetString(79344)) IsNot DBNull.Value) And ExportContext.AuthCredentials.LoginCredentials.EkBilgiZorunlu Then
                    santiyeve.EkBilgi = CStr(dt.Rows(i)(StringTable.GetString(79344)))
                End If
                If dt.Rows(i)(StringTable.GetString(79574)) IsNot DBNull.Value Then
                    santiyeve.InsaatAlani = CInt(dt.Rows(i)(StringTable.GetString(79574)))
                End If
                If dt.Rows(i)(StringTable.GetString(80177)) IsNot DBNull.Value Then
                    santiyeve.KismiAlan = CInt(dt.Rows(i)(StringTable.GetString(80177)))
                End If
                ' IlId comes from the login's Firma value, not from the row.
                santiyeve.IlId = ExportContext.AuthCredentials.Firma
                If dt.Rows(i)(StringTable.GetString(81313)) IsNot DBNull.Value Then
                    santiyeve.IsinSuresiAy = CInt(dt.Rows(i)(StringTable.GetString(81313)))
                End If
                ' An empty coordinate column falls back to FetchSiteLocation with the row's id
                ' column. When that id is also null, Koordinat stays unset.
                If dt.Rows(i)(StringTable.GetString(48446)).ToString = "" Then
                    If dt.Rows(i)(StringTable.GetString(89925)) IsNot DBNull.Value Then
                        Dim Koordinat As String = FetchSiteLocation(CInt(dt.Rows(i)(StringTable.GetString(89925))))
                        santiyeve.Koordinat = Koordinat
                    End If
                Else
                    santiyeve.Koordinat = Mid(CStr(dt.Rows(i)(StringTable.GetString(48446))), EmbeddedData.ReadInt32(146916), EmbeddedData.ReadInt32(146920))
                End If
                If dt.Rows(i)(StringTable.GetString(16869)) IsNot DBNull.Value Then
                    santiyeve.Muteahhit = Mid(dt.Rows(i)(StringTable.GetString(16869)).ToString, EmbeddedData.ReadInt32(146928), EmbeddedData.ReadInt32(146932))
                End If
                If dt.Rows(i)(StringTable.GetString(79230)) IsNot DBNull.Value Then
                    santiyeve.Seviye = CInt(dt.Rows(i)(StringTable.GetString(79230)))
                End If
                If dt.Rows(i)(StringTable.GetString(81770)) IsNot DBNull.Value Then
                    santiyeve.SinifGrup = Mid(dt.Rows(i)(StringTable.GetString(81770)).ToString, EmbeddedData.ReadInt32(146944), EmbeddedData.ReadInt32(146948))
                End If
                If dt.Rows(i)(StringTable.GetString(16806)) IsNot DBNull.Value Then
                    santiyeve.YapiSahibi = Mid(dt.Rows(i)(StringTable.GetString(16806)).ToString, EmbeddedData.ReadInt32(146956), EmbeddedData.ReadInt32(146960))
                End If
                ' YibfNo is read without a null check and becomes the key for every local command
                ' issued for this row.
                santiyeve.YibfNo = CInt(dt.Rows(i)(StringTable.GetString(16747)))
                If dt.Rows(i)(StringTable.GetString(89925)) IsNot DBNull.Value Then
                    santiyeve.Id = CLng(dt.Rows(i)(StringTable.GetString(89925)))
                End If
                ' An Id of 0, from a null or zero id column, sends the row to SantiyeKaydet for
                ' creation; any other value goes to SantiyeGuncelle.
                If santiyeve.Id = 0 Then
                    Dim santiyeSonuc As New SelroTor.ServisYapDenMobil.SonucOflong

                    santiyeSonuc = client.SantiyeKaydet(santiyeve)

                    If santiyeSonuc.Basarili Then
                        ' Storing the service-assigned id on the object lets the date call below
                        ' use it. The local command records the same id against the row's YibfNo.
                        santiyeve.Id = santiyeSonuc.Deger
                        etkilenen = AppStartup.ExecuteCommand(StringTable.GetString(505688) & santiyeSonuc.Deger & StringTable.GetString(505769) & santiyeve.YibfNo, EmbeddedData.ReadInt32(146972), "", EmbeddedData.ReadInt32(146976), "", Nothing, "", DefaultOptions.Value)
                    Else
                        ' Like matches the reply against a pattern, case-insensitively under
                        ' Option Compare Text. A match runs a separate local command keyed by
                        ' YibfNo instead of reporting an error.
                        If santiyeSonuc.Aciklama Like StringTable.GetString(505830) Then
                            etkilenen = AppStartup.ExecuteCommand(StringTable.GetString(505855) & santiyeve.YibfNo, EmbeddedData.ReadInt32(146984), "", EmbeddedData.ReadInt32(146988), "", Nothing, "", DefaultOptions.Value)
                        Else
                            ' For this exact reply, action is taken only when YibfNo is 0.
                            ' Otherwise the row moves on to the date step without any message.
                            If santiyeSonuc.Aciklama = StringTable.GetString(506011) Then
                                If santiyeve.YibfNo = 0 Then
                                    ' A True result closes the wait form and returns at once.
                                    ' Later rows are skipped.
                                    If PageScraper.SubmitWithPrompt(CStr(1)) Then
                                        SplashScreenManager.CloseForm(False) : Return True
                                    End If
                                    ' Reached when SubmitWithPrompt returns False. The loop then
                                    ' carries on to the date step for this row.
                                    Dim cvpAlert As MsgBoxResult = MsgBox(StringTable.GetString(506062), vbOKOnly + vbExclamation, SessionSettings.Value)
                                End If
                            Else
                                ' The same text is logged through RunGuarded and shown in a modal
                                ' box. The box pauses the loop until it is dismissed.
                                Dim aciklamaTxt As String = StringTable.GetString(506161) & dt.Rows(i)(StringTable.GetString(16747)) & StringTable.GetString(20604) & StringTable.GetString(506182) & santiyeve.Id
                                PageScraper.RunGuarded(StringTable.GetString(506193), aciklamaTxt & StringTable.GetString(506234) & santiyeSonuc.Aciklama, Nothing, ErrorHolder.Error)
                                Dim cvpAlert As MsgBoxResult = MsgBox(StringTable.GetString(506253) & aciklamaTxt & StringTable.GetString(506300), vbOKOnly + vbCritical, SessionSettings.Value)
                            End If
                        End If
                    End If

                Else
                    Dim santiyeSonuc As New SelroTor.ServisYapDenMobil.Sonuc
                    ' Id is read again from the id column, the same value set just before the
                    ' create-or-update choice.
                    santiyeve.Id = CLng(dt.Rows(i)(StringTable.GetString(89925)))
                    santiyeSonuc = client.SantiyeGuncelle(santiyeve)
                    If santiyeSonuc.Basarili Then
                        etkilenen = AppStartup.ExecuteCommand(StringTable.GetString(506482) & santiyeve.YibfNo, EmbeddedData.ReadInt32(147020), "", EmbeddedData.ReadInt32(147024), "", Nothing, "", DefaultOptions.Value)
                    Else
                        If santiyeSonuc.Aciklama Like StringTable.GetString(505830) Then
                            etkilenen = AppStartup.ExecuteCommand(StringTable.GetString(505855) & santiyeve.YibfNo, EmbeddedData.ReadInt32(147032), "", EmbeddedData.ReadInt32(147036), "", Nothing, "", DefaultOptions.Value)
                        Else
                            Dim aciklamaTxt As String = StringTable.GetString(506161) & dt.Rows(i)(StringTable.GetString(16747)) & StringTable.GetString(20604) & StringTable.GetString(506182) & santiyeve.Id
                            PageScraper.RunGuarded(StringTable.GetString(506193), aciklamaTxt & StringTable.GetString(506234) & santiyeSonuc.Aciklama, Nothing, ErrorHolder.Error)

                            MsgBox(StringTable.GetString(506253) & aciklamaTxt & StringTable.GetString(506300), vbOKOnly + vbCritical, SessionSettings.Value)
                        End If
                    End If
                End If
                ' The date step runs for every row whatever the create or update result was. It
                ' uses the object's current Id, which is still 0 if creation failed.
                Dim santiyeTarihlerive As New SelroTor.ServisYapDenMobil.SantiyeTarih
                santiyeTarihlerive.Id = santiyeve.Id
                santiyeTarihlerive.KullaniciAdi = ExportContext.AuthCredentials.LoginCredentials.KullaniciAdi
                santiyeTarihlerive.Sifre = ExportContext.AuthCredentials.LoginCredentials.Sifre
                'Tarihlerin kaydına başlıyoruz

                'Feshedilmiş ise veren kısım
                If dt.Rows(i)(StringTable.GetString(79194)) IsNot DBNull.Value Then santiyeTarihlerive.Fesih = dt.Rows(i)(StringTable.GetString(79194))
                'İş Bitimi Tarihi
                If dt.Rows(i)(StringTable.GetString(79597)) IsNot DBNull.Value Then santiyeTarihlerive.IsBitim = dt.Rows(i)(StringTable.GetString(79597))
                'İskan Tarihi
                If dt.Rows(i)(StringTable.GetString(79791)) IsNot DBNull.Value Then santiyeTarihlerive.Iskan = dt.Rows(i)(StringTable.GetString(79791))
                ' Each date column is copied only when non-null, so a missing date leaves that
                ' property at its default on the object.
                If dt.Rows(i)(StringTable.GetString(79827)) IsNot DBNull.Value Then santiyeTarihlerive.IsyeriTeslim = dt.Rows(i)(StringTable.GetString(79827))

                'Ruhsatın Alındığı Tarih
                If dt.Rows(i)(StringTable.GetString(80597)) IsNot DBNull.Value Then santiyeTarihlerive.Ruhsat = dt.Rows(i)(StringTable.GetString(80597))
                'Sözleşme Tarihi
                If dt.Rows(i)(StringTable.GetString(81005)) IsNot DBNull.Value Then santiyeTarihlerive.Sozlesme = dt.Rows(i)(StringTable.GetString(81005))
                If dt.Rows(i)(StringTable.GetString(78242)) IsNot DBNull.Value Then santiyeTarihlerive.YibfAlinma = dt.Rows(i)(StringTable.GetString(78242))
                Dim sonuc As New SelroTor.ServisYapDenMobil.Sonuc
                sonuc = client.SantiyeTarihKaydet(santiyeTarihlerive)
                If sonuc.Basarili Then
                    ' A successful date save runs its own local command keyed by YibfNo. The
                    ' failure branches mirror those of the create and update calls.
                    etkilenen = AppStartup.ExecuteCommand(StringTable.GetString(506605) & santiyeve.YibfNo, EmbeddedData.ReadInt32(147072), "", EmbeddedData.ReadInt32(147076), "", Nothing, "", DefaultOptions.Value)
                Else
                    If sonuc.Aciklama Like StringTable.GetString(505830) Then
                        etkilenen = AppStartup.ExecuteCommand(StringTable.GetString(505855) & santiyeve.YibfNo, EmbeddedData.ReadInt32(147084), "", EmbeddedData.ReadInt32(147088), "", Nothing, "", DefaultOptions.Value)
                    Else
                        Dim aciklamaTxt As String = StringTable.GetString(506161) & dt.Rows(i)(StringTable.GetString(16747)) & StringTable.GetString(20604) & StringTable.GetString(506182) & santiyeve.Id
                        PageScraper.RunGuarded(StringTable.GetString(506193), aciklamaTxt & StringTable.GetString(506234) & sonuc.Aciklama, Nothing, ErrorHolder.Error)
                        Dim cvpAlert As MsgBoxResult = MsgBox(StringTable.GetString(506253) & aciklamaTxt & StringTable.GetString(506300), vbOKOnly + vbCritical, SessionSettings.Value)

                    End If
                End If
            Next

            ' Per-row service failures do not change the True result; they surface only through
            ' the log and message boxes.
            SplashScreenManager.CloseForm(True)

            Return True
        Catch ex As Exception
            ' Any exception ends processing of the remaining rows. This includes a failed service
            ' call or a cast of a null or non-numeric column such as YibfNo. The error is logged,
            ' the wait form closed, the message shown, and execution falls through to return
            ' False.
            PageScraper.RunGuarded(StringTable.GetString(506791), "", Nothing, ex)
            SplashScreenManager.CloseForm(CBool(EmbeddedData.ReadInt32(147108)))
            Dim cvpAlert As MsgBoxResult = MsgBox(StringTable.GetString(506832) & ex.Message, EmbeddedData.ReadInt32(147112), SessionSettings.Value)
        Finally
            ' Runs on every exit path, including the early returns inside Try.
            CloseClient(client)
        End Try
        Return False
    End Function
End Class
