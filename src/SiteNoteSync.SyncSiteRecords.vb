' Sends locally stored site contact rows to the remote service, one row at a time. After checking
' the saved login credentials, it queries the local database and opens a basic HTTP service
' client. For each row it builds a SantiyeRehber and calls SantiyeRehberKaydet when the Id is 0,
' or SantiyeRehberGuncelle otherwise. Each accepted row is followed by a local command carrying a
' success message, while a rejected row is logged and shown to the user without stopping the loop.
' A wait form covers the run and is closed on both the normal and the exception path, and the
' client is closed in Finally.
Imports System.ServiceModel
Imports DevExpress.XtraSplashScreen
Imports SelroTor.ServisYapDenMobil

Partial Public NotInheritable Class SiteNoteSync

    Public Shared Function SyncSiteRecords(ownerForm As DevExpress.XtraEditors.XtraForm, Optional filterId As Integer = Nothing) As Boolean
        ' Declared outside the Try so that Finally can reach it, including after an early Return
        ' that happens before the client is created.
        Dim client As ServerServiceClient = Nothing
        Try

            Dim s As String
            s = ExportContext.AuthCredentials.LoginCredentials.Kod

            ' An empty user name, an empty password or a Durum of 0 returns False before any query
            ' or connection is made.
            If ExportContext.AuthCredentials.LoginCredentials.KullaniciAdi = "" Or ExportContext.AuthCredentials.LoginCredentials.Sifre = "" Or ExportContext.AuthCredentials.Durum = 0 Then
                Return False
            End If


            Dim cn As String
            ' With filterId 5 the text becomes "5"; with the default of 0 it stays empty, so the
            ' query gets no id part.
            cn = "" & IIf(filterId > 0, "" & filterId, "")

            Dim dt As DataTable
            dt = AppStartup.QueryTable(cn, CommandKind.DbConnection.Local, "", 0)

            Dim binding As New BasicHttpBinding
            Dim endpoint As New EndpointAddress(EndpointUrl)
            client = New ServerServiceClient(binding, endpoint)

            Dim r As Sonuc
            Dim r2 As SonucOflong
            Dim cnt As Integer
            ' The wait form is shown only when there are rows to send; an empty result returns
            ' False at once.
            If dt.Rows.Count > 0 Then
                SplashScreenManager.ShowForm(ownerForm, GetType(WaitForm1), True, True, False)
            Else
                Return False
            End If


            Dim i As Integer
            For i = 0 To dt.Rows.Count - 1

                ' Progress shows the current index followed by the last index, so with 3 rows it
                ' reads 0 and 2, then 1 and 2, then 2 and 2.
                SplashScreenManager.Default.SetWaitFormDescription("" & i & "" & (dt.Rows.Count - 1) & "")

                Dim rehber As New SantiyeRehber
                With rehber
                    .KullaniciAdi = ExportContext.AuthCredentials.LoginCredentials.KullaniciAdi
                    .Sifre = ExportContext.AuthCredentials.LoginCredentials.Sifre
                    ' A DBNull column is skipped and leaves its property at the default, so a row
                    ' with a null Id keeps Id 0 and is sent as a new record.
                    If CType(dt.Rows(i)("AdiSoyadi"), Object) Is DBNull.Value Then
                    Else
                        .AdiSoyadi = CStr(dt.Rows(i)("AdiSoyadi"))
                    End If
                    If CType(dt.Rows(i)("SantiyeId"), Object) Is DBNull.Value Then
                    Else
                        .SantiyeId = CInt(dt.Rows(i)("SantiyeId"))
                    End If
                    If CType(dt.Rows(i)("Telefon1"), Object) Is DBNull.Value Then
                    Else
                        ' Dashes are removed, so "555-12-34" is sent as "5551234".
                        .Telefon1 = Replace(CStr(dt.Rows(i)("Telefon1")), "-", "")
                    End If

                    If CType(dt.Rows(i)("Telefon2"), Object) Is DBNull.Value Then
                    Else
                        .Telefon2 = Replace(CStr(dt.Rows(i)("Telefon2")), "-", "")
                    End If
                    If CType(dt.Rows(i)("Unvan"), Object) Is DBNull.Value Then
                    Else
                        .Unvan = CStr(dt.Rows(i)("Unvan"))
                    End If

                    If CType(dt.Rows(i)("Id"), Object) Is DBNull.Value Then
                    Else
                        .Id = CInt(dt.Rows(i)("Id"))
                    End If

                    ' An Id of 0 marks a record the server has not stored yet; the insert returns
                    ' a SonucOflong whose Deger is included in the local success message.
                    If .Id = 0 Then
                        r2 = New SonucOflong
                        r2 = client.SantiyeRehberKaydet(rehber)
                        If r2.Basarili = True Then
                            cnt = AppStartup.ExecuteCommand("Rehber başarıyla aktarıldı." & CStr(r2.Deger) & " Ad : " & dt.Rows(i)("AdiSoyadi"), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Value)
                        Else
                            ' A description that matches this fixed pattern is handled as a
                            ' success, and the same local success command runs without Deger.
                            If r2.Aciklama Like "4d366306d206cf28328335bece11c47f18f2f7ca247766458a802b550f940511-Üye Boş olamaz !" Then
                                cnt = AppStartup.ExecuteCommand("Rehber başarıyla aktarıldı." & " Ad : " & dt.Rows(i)("AdiSoyadi"), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Value)
                            Else

                                Dim s2 As String
                                s2 = "Sms Rehberi gönderilirken hata oluştu." & " KullaniciAdi:" & ExportContext.AuthCredentials.LoginCredentials.KullaniciAdi & " " & " Ad : " & rehber.AdiSoyadi
                                ' The log entry includes the service's Aciklama, but the message
                                ' box shows only the local text; the loop then moves on to the
                                ' next row.
                                PageScraper.RunGuarded("", s2 & " " & r2.Aciklama, Nothing, ErrorHolder.Error)
                                MsgBox(s2, vbOKOnly + vbCritical, SessionSettings.Value)

                            End If
                        End If

                    Else
                        r = New Sonuc
                        .Id = CInt(dt.Rows(i)("Id"))
                        ' The update returns a Sonuc, which has no Deger, so the success text here
                        ' carries only the name.
                        r = client.SantiyeRehberGuncelle(rehber)
                        If r.Basarili = True Then
                            cnt = AppStartup.ExecuteCommand("Rehber başarıyla aktarıldı." & " Ad : " & dt.Rows(i)("AdiSoyadi"), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Value)
                        Else
                            If r.Aciklama Like "4d366306d206cf28328335bece11c47f18f2f7ca247766458a802b550f940511-Üye Boş olamaz !" Then
                                cnt = AppStartup.ExecuteCommand("Rehber başarıyla aktarıldı." & " Ad : " & dt.Rows(i)("AdiSoyadi"), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Value)
                            Else
                                Dim s2 As String
                                ' Unlike the insert branch, this failure text also includes the
                                ' row's Id.
                                s2 = "Sms Rehberi gönderilirken hata oluştu." & " KullaniciAdi:" & ExportContext.AuthCredentials.LoginCredentials.KullaniciAdi & " " & " Ad : " & rehber.AdiSoyadi & " Id:" & rehber.Id
                                PageScraper.RunGuarded("", s2 & " " & r.Aciklama, Nothing, ErrorHolder.Error)
                                MsgBox(s2, vbOKOnly + vbCritical, SessionSettings.Value)
                            End If
                        End If

                    End If


                End With

            Next

            SplashScreenManager.CloseForm(False)
            ' True is returned once every row has been attempted, even if some rows were rejected
            ' and reported above.
            Return True
        Catch ex As Exception
            ' Any exception, such as one from the query or from a cast on a row value, stops the
            ' whole loop: it is logged, the wait form is closed, the message is shown and False is
            ' returned.
            PageScraper.RunGuarded("", "", Nothing, ex)
            SplashScreenManager.CloseForm(False)
            MsgBox(ex.Message, vbOKOnly + vbCritical, SessionSettings.Value)
            Return False
        Finally
            CloseClient(client)
        End Try


    End Function

End Class
