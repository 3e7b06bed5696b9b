' Pushes locally stored site notes to an online service one row at a time and marks each handled
' row in the local database. Rows come from a local query that can be limited to a single site,
' and each row becomes a SantiyeNot carrying the logged-in user's credentials. A note with no id
' is saved as a new record, and one with an id is sent as an update; after a successful call, a
' local command is run for that row. A wait form over the given form shows progress, and the
' service client is closed in the Finally block on every exit.
Imports DevExpress.XtraSplashScreen
Imports SelroTor.ServisYapDenMobil
Partial Public NotInheritable Class SiteNoteSync


    ''' <summary>
    ''' Şantiye notlarını online servise gönderen kod.
    ''' </summary>
    ''' <param name="e">Bekleme formunun üzerinde gösterileceği form.</param>
    ''' <param name="gosterilenSantiyeId">Sıfırdan büyükse yalnızca bu şantiyenin notları gönderilir.</param>
    ''' <returns>İşlem tamamlandıysa True döndürür.</returns>
    Public Shared Function SyncSiteNotes(ByVal e As DevExpress.XtraEditors.XtraForm, Optional ByVal gosterilenSantiyeId As Integer = 0) As Boolean
        ' Stays False unless the loop finishes, so True means every row was attempted, not that
        ' the service accepted every note; per-row failures only log and show a message.
        Dim basarili As Boolean
        Dim ws_address As String
        Dim basicHttpBinding1 As System.ServiceModel.BasicHttpBinding
        Dim DT_Santiye As DataTable
        Dim EndPoint1 As System.ServiceModel.EndpointAddress
        Dim SON_ID As Integer
        Dim SrvSantiye As ServerServiceClient = Nothing
        Dim i As Integer
        Dim hataMesaji As String
        Dim guncellemeHataMesaji As String
        Try
            ws_address = ExportContext.AuthCredentials.LoginCredentials.Sunucu
            ' Without a username, a password and a nonzero user id, the method returns False
            ' before any query runs or any client is created.
            If ExportContext.AuthCredentials.LoginCredentials.KullaniciAdi = "" Or ExportContext.AuthCredentials.LoginCredentials.Sifre = "" Or ExportContext.AuthCredentials.KullaniciId = 0 Then Return False
            ' When gosterilenSantiyeId is above zero, an extra fragment followed by the id is
            ' placed between the two fixed parts of the query text; at zero the two parts are
            ' joined directly.
            DT_Santiye = AppStartup.QueryTable(CStr(ResourceStrings2.GetString2(512989) & IIf(gosterilenSantiyeId > 0, ResourceStrings2.GetString2(514141) & gosterilenSantiyeId, "") & ResourceStrings2.GetString2(514180)), CommandKind.DbConnection.Local, "", 0)
            basicHttpBinding1 = New System.ServiceModel.BasicHttpBinding()
            EndPoint1 = New System.ServiceModel.EndpointAddress(EndpointUrl)
            SrvSantiye = New ServerServiceClient(basicHttpBinding1, EndPoint1)
            ' An empty result returns True without showing the wait form, though the Finally block
            ' still runs.
            If DT_Santiye.Rows.Count > 0 Then SplashScreenManager.ShowForm(e, Type.GetTypeFromHandle(UsedTypeFourHandles.TypeHandleOfUsedTypeFour()), True, True, True) Else Return True
            For i = 0 To DT_Santiye.Rows.Count - 1
                ' Progress counts from zero against the last index, so with 5 rows the text goes
                ' from 0 of 4 to 4 of 4.
                SplashScreenManager.Default.SetWaitFormDescription(ResourceStrings2.GetString2(514225) & i & ResourceStrings2.GetString2(272940) & (DT_Santiye.Rows.Count - 1) & ResourceStrings2.GetString2(43269))

                Dim SNot As New SantiyeNot
                SNot.KullaniciAdi = ExportContext.AuthCredentials.LoginCredentials.KullaniciAdi
                SNot.Sifre = ExportContext.AuthCredentials.LoginCredentials.Sifre
                ' Mid keeps at most the first 500 characters, and shorter text passes through
                ' whole.
                SNot.Aciklama = Mid(CStr(DT_Santiye.Rows(i)(ResourceStrings2.GetString2(20632))), 1, 500)
                If DT_Santiye.Rows(i)(ResourceStrings2.GetString2(514286)) IsNot DBNull.Value Then SNot.HatirlatmaTarihi = CType(DT_Santiye.Rows(i)(ResourceStrings2.GetString2(514286)), Date?)
                ' These three values have no DBNull check, so a null in any of them throws, jumps
                ' to the Catch and leaves the remaining rows unsent.
                SNot.KayitTarihi = CDate(DT_Santiye.Rows(i)(ResourceStrings2.GetString2(88198)))
                SNot.SantiyeId = CInt(DT_Santiye.Rows(i)(ResourceStrings2.GetString2(509389)))
                SNot.Tamamlandi = CBool(DT_Santiye.Rows(i)(ResourceStrings2.GetString2(322808)))
                If DT_Santiye.Rows(i)(ResourceStrings2.GetString2(509356)) IsNot DBNull.Value Then SNot.KaydedenId = CInt(DT_Santiye.Rows(i)(ResourceStrings2.GetString2(509356)))
                If DT_Santiye.Rows(i)(ResourceStrings2.GetString2(509406)) IsNot DBNull.Value Then SNot.Id = CInt(DT_Santiye.Rows(i)(ResourceStrings2.GetString2(509406)))

                ' An id of zero sends the note through the save call, and the value Deger returned
                ' by the service is written back to the local row found by its key column;
                ' otherwise the update call is used.
                If SNot.Id = 0 Then
                    Dim SNotEkle As New SonucOflong
                    SNotEkle = SrvSantiye.SantiyeNotKaydet(SNot)
                    If SNotEkle.Basarili Then
                        SON_ID = AppStartup.ExecuteCommand(CStr(ResourceStrings2.GetString2(514319) & SNotEkle.Deger & ResourceStrings2.GetString2(509481) & DT_Santiye.Rows(i)(ResourceStrings2.GetString2(20649))), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Value)
                    Else
                        hataMesaji = CStr(ResourceStrings2.GetString2(506161) & DT_Santiye.Rows(i)(ResourceStrings2.GetString2(16747)) & ResourceStrings2.GetString2(20604) & ResourceStrings2.GetString2(506182) & SNot.Id)
                        ' A failed save is logged and shown to the user, then the loop continues
                        ' with the next row.
                        PageScraper.RunGuarded(ResourceStrings2.GetString2(514388), hataMesaji & ResourceStrings2.GetString2(506234) & SNotEkle.Aciklama, Nothing, ErrorHolder.Error)
                        MsgBox(ResourceStrings2.GetString2(506253) & hataMesaji & ResourceStrings2.GetString2(514433), MsgBoxStyle.Critical, SessionSettings.Value)
                    End If
                Else
                    Dim SNot_Sonuc As New Sonuc
                    SNot_Sonuc = SrvSantiye.SantiyeNotGuncelle(SNot)
                    If SNot_Sonuc.Basarili Then
                        SON_ID = AppStartup.ExecuteCommand(CStr(ResourceStrings2.GetString2(514607) & DT_Santiye.Rows(i)(ResourceStrings2.GetString2(20649))), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Value)
                    Else
                        ' When the failure description matches the Like pattern, a separate local
                        ' command is run for the row instead of reporting an error.
                        If SNot_Sonuc.Aciklama Like ResourceStrings2.GetString2(505830) Then
                            SON_ID = AppStartup.ExecuteCommand(CStr(ResourceStrings2.GetString2(514710) & DT_Santiye.Rows(i)(ResourceStrings2.GetString2(20649))), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Value)
                        Else
                            guncellemeHataMesaji = CStr(ResourceStrings2.GetString2(506161) & DT_Santiye.Rows(i)(ResourceStrings2.GetString2(16747)) & ResourceStrings2.GetString2(20604) & ResourceStrings2.GetString2(506182) & SNot.Id)
                            PageScraper.RunGuarded(ResourceStrings2.GetString2(514388), guncellemeHataMesaji & ResourceStrings2.GetString2(506234) & SNot_Sonuc.Aciklama, Nothing, ErrorHolder.Error)
                            MsgBox(ResourceStrings2.GetString2(506253) & guncellemeHataMesaji & ResourceStrings2.GetString2(514433), MsgBoxStyle.Critical, SessionSettings.Value)
                        End If
                    End If
                End If
            Next
            SplashScreenManager.CloseForm(False)
            basarili = True
        Catch ex As Exception
            ' Any exception stops the loop; it is logged, the wait form is closed, the message is
            ' shown, and basarili stays False.
            PageScraper.RunGuarded(ResourceStrings2.GetString2(514846), "", Nothing, ex)
            SplashScreenManager.CloseForm(False)
            MsgBox(ResourceStrings2.GetString2(506832) & ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        Finally
            ' Runs on every exit from the Try, including both early returns and the Catch path.
            CloseClient(SrvSantiye)
        End Try
        Return basarili
    End Function
End Class
