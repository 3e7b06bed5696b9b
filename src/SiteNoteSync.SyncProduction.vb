' Uploads locally stored production records to a remote web service and writes each outcome back
' to the local database. SyncProduction reads pending rows with a local query and maps each row
' onto an Imalat object. Rows without a server Id go to ImalatKaydet and the rest go to
' ImalatGuncelle. The service's reply then picks one of several paths: mark the local row, run
' local corrective commands, rebuild values in a batch and restart from Retry, or report the error
' and let the user stop. A wait form shows progress, and the service client is closed on every
' exit from the row loop.
Imports DevExpress.XtraSplashScreen
Imports System.ServiceModel
Imports SelroTor.ServisYapDenMobil

Partial Public NotInheritable Class SiteNoteSync

    ''' <summary>
    ''' Returns True when there are no credentials, when every row has been processed, or when the
    ''' user stops after an error. Returns False when the query finds no rows or an exception is
    ''' caught. A positive o narrows the query to one record.
    ''' </summary>
    Public Shared Function SyncProduction(e As DevExpress.XtraEditors.XtraForm, Optional o As Integer = 0) As Boolean

        Try
' Every GoTo Retry lands here, so the credentials are read again, the pending rows are queried
' again and a new client is built, all from scratch.
Retry:
            Dim r As String = ExportContext.AuthCredentials.LoginCredentials.Token
            ' Or does not short-circuit, so all three checks run. A missing user name, password or
            ' user id ends the call with True, so having nothing to authenticate counts as a
            ' finished sync.
            If ExportContext.AuthCredentials.LoginCredentials.UserName = "" Or ExportContext.AuthCredentials.LoginCredentials.Password = "" Or ExportContext.AuthCredentials.UserId = 0 Then Return True
            ' The middle fragment and o are added only when o > 0. With o = 42 the fragment is
            ' followed by "42"; with o = 0 it is left out completely.
            Dim dt As DataTable = AppStartup.QueryTable(ResourceStrings2.GetString2(507125) & IIf(o > 0, ResourceStrings2.GetString2(509187) & o, "") & ResourceStrings2.GetString2(509258), CommandKind.DbConnection.Local, "", 0)

            Dim binding As New BasicHttpBinding()
            Dim endpoint As New EndpointAddress(EndpointUrl)
            Dim client As New ServerServiceClient(binding, endpoint)
            Try
            ' When there are no rows the method returns False before the wait form opens, but the
            ' Finally block still closes the client.
            If dt.Rows.Count > 0 Then
                SplashScreenManager.ShowForm(e, GetType(WaitForm1), True, True, False)
            Else
                Return False
            End If

            For m As Integer = 0 To dt.Rows.Count - 1

                ' The progress text uses the zero-based index and Count - 1. With 5 rows it shows
                ' 0 through 4 against 4.
                SplashScreenManager.Default.SetWaitFormDescription(ResourceStrings2.GetString2(509301) & m & ResourceStrings2.GetString2(272940) & (dt.Rows.Count - 1) & ResourceStrings2.GetString2(43269))

                Dim imalat As New Imalat()

                ' The credentials travel inside every record, because the service calls take no
                ' other login argument.
                imalat.KullaniciAdi = ExportContext.AuthCredentials.LoginCredentials.UserName : imalat.Sifre = ExportContext.AuthCredentials.LoginCredentials.Password

                ' Each optional column is copied only when it is not DBNull, so the Imalat
                ' property keeps its default otherwise. Aciklama is cut to its first 250
                ' characters by Mid.
                If dt.Rows(m)(ResourceStrings2.GetString2(20632)) Is DBNull.Value = False Then imalat.Aciklama = Mid(CStr(dt.Rows(m)(ResourceStrings2.GetString2(20632))), 1, 250)
                If dt.Rows(m)(ResourceStrings2.GetString2(375713)) Is DBNull.Value = False Then
                    If dt.Rows(m)(ResourceStrings2.GetString2(375713)) > 0 Then imalat.BetonFirmaId = CLng(dt.Rows(m)(ResourceStrings2.GetString2(375713)))
                End If
                If dt.Rows(m)(ResourceStrings2.GetString2(375738)) Is DBNull.Value = False Then imalat.BetonSinifi = CStr(dt.Rows(m)(ResourceStrings2.GetString2(375738)))
                ' ImalatMi becomes True only on an exact match with the resource value. It chooses
                ' which of two command fragments the later local updates use.
                If dt.Rows(m)(ResourceStrings2.GetString2(60493)) = ResourceStrings2.GetString2(392848) Then imalat.ImalatMi = True
                If dt.Rows(m)(ResourceStrings2.GetString2(48446)) Is DBNull.Value = False Then imalat.Koordinat = Mid(CStr(dt.Rows(m)(ResourceStrings2.GetString2(48446))), 1, 100)
                If dt.Rows(m)(ResourceStrings2.GetString2(375840)) Is DBNull.Value = False Then If dt.Rows(m)(ResourceStrings2.GetString2(375840)) > 0 Then imalat.LaboratuvarId = CLng(dt.Rows(m)(ResourceStrings2.GetString2(375840)))
                If dt.Rows(m)(ResourceStrings2.GetString2(375759)) Is DBNull.Value = False Then imalat.Miktar = CDec(dt.Rows(m)(ResourceStrings2.GetString2(375759)))
                If dt.Rows(m)(ResourceStrings2.GetString2(375870)) Is DBNull.Value = False Then imalat.NumuneAdedi = CInt(dt.Rows(m)(ResourceStrings2.GetString2(375870)))
                If dt.Rows(m)(ResourceStrings2.GetString2(509356)) Is DBNull.Value = False Then imalat.KaydedenId = CInt(dt.Rows(m)(ResourceStrings2.GetString2(509356)))
                If dt.Rows(m)(ResourceStrings2.GetString2(509389)) Is DBNull.Value = False Then imalat.SantiyeId = CLng(dt.Rows(m)(ResourceStrings2.GetString2(509389)))
                If dt.Rows(m)(ResourceStrings2.GetString2(48433)) Is DBNull.Value = False Then imalat.Seviye = CInt(dt.Rows(m)(ResourceStrings2.GetString2(48433)))
                ' Tarih has no DBNull check, so a null date throws and ends the whole run through
                ' the outer Catch.
                imalat.Tarih = CDate(dt.Rows(m)(ResourceStrings2.GetString2(20593)))

                If dt.Rows(m)(ResourceStrings2.GetString2(509389)) Is DBNull.Value = False Then imalat.SantiyeId = CLng(dt.Rows(m)(ResourceStrings2.GetString2(509389)))

                If dt.Rows(m)(ResourceStrings2.GetString2(509406)) Is DBNull.Value = False Then imalat.Id = CLng(dt.Rows(m)(ResourceStrings2.GetString2(509406)))
                ' An Id of 0 means the row has no server id yet, so it is inserted; any other Id
                ' is sent as an update.
                If imalat.Id = 0 Then

                    Dim sn As New SonucOflong() : sn = client.ImalatKaydet(imalat)
                    If sn.Basarili Then
                        ' On success the local row is updated using the server-assigned value
                        ' sn.Deger, and the row is located by the key column.
                        Dim v As Integer = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(509423) & IIf(imalat.ImalatMi, ResourceStrings2.GetString2(501667), ResourceStrings2.GetString2(131718)) & ResourceStrings2.GetString2(509454) & sn.Deger & ResourceStrings2.GetString2(509481) & dt.Rows(m)(ResourceStrings2.GetString2(20649)), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Parameters)
                    Else
                        ' Replies are sorted by Like pattern matching on the Aciklama text, in
                        ' order. The first pattern leads to the same local command as the matching
                        ' update-path branch.
                        If sn.Aciklama Like ResourceStrings2.GetString2(505830) Then
                            Dim v As Integer = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(509423) & IIf(imalat.ImalatMi, ResourceStrings2.GetString2(501667), ResourceStrings2.GetString2(131718)) & ResourceStrings2.GetString2(509534) & dt.Rows(m)(ResourceStrings2.GetString2(20649)), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Parameters)
                        ElseIf sn.Aciklama.Replace(ResourceStrings2.GetString2(509627), "") Like ResourceStrings2.GetString2(509630) Then
                            If imalat.KaydedenId > 0 Then
                                Dim ku As Integer = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(510012) & imalat.KaydedenId, CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Parameters)
                                ku = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(510164) & imalat.KaydedenId, CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Parameters)
                            End If
                        ElseIf sn.Aciklama Like ResourceStrings2.GetString2(510314) Then
                            Dim dt2 As DataTable = AppStartup.QueryTable(ResourceStrings2.GetString2(510452), CommandKind.DbConnection.Local, "", 0)
                            If dt2.Rows.Count > 0 Then
                                ' The array gets one more slot than there are rows, so its last
                                ' element stays Nothing.
                                Dim elm(dt2.Rows.Count) As String
                                Dim prv As String
                                Dim tkr As String = ""
                                For xx As Integer = 0 To dt2.Rows.Count - 1
                                    ' Only neighbouring rows are compared. Consecutive rows with
                                    ' the same value get a suffix that grows by one piece each
                                    ' time, for example "", "x" and "xx" for three equal rows. The
                                    ' suffix resets when the value changes.
                                    If prv <> dt2.Rows(xx)(ResourceStrings2.GetString2(16747)) Then
                                        prv = CStr(dt2.Rows(xx)(ResourceStrings2.GetString2(16747)))
                                        tkr = ""
                                    Else
                                        tkr = tkr & ResourceStrings2.GetString2(96991)
                                    End If
                                    If dt2.Rows(xx)(ResourceStrings2.GetString2(60493)).ToString = ResourceStrings2.GetString2(392848) Then
                                        elm(xx) = ResourceStrings2.GetString2(510916) & tkr & ResourceStrings2.GetString2(40374) & dt2.Rows(xx)(ResourceStrings2.GetString2(20649))
                                    Else
                                        elm(xx) = ResourceStrings2.GetString2(511001) & tkr & ResourceStrings2.GetString2(40374) & dt2.Rows(xx)(ResourceStrings2.GetString2(20649))
                                    End If
                                Next

                                ' The built statements are passed as an array to one
                                ' ExecuteCommand call. Any result of zero or above restarts the
                                ' whole sync from Retry.
                                Dim sk As Integer = AppStartup.ExecuteCommand("", CommandKind.DbConnection.Local, "", 0, "", Nothing, ResourceStrings2.GetString2(511137), elm)
                                If (sk < 0) = False Then GoTo Retry
                            End If
                        Else
                            Dim msj As String = ResourceStrings2.GetString2(506161) & dt.Rows(m)(ResourceStrings2.GetString2(16747)) & ResourceStrings2.GetString2(20604) & ResourceStrings2.GetString2(20609) & imalat.Aciklama & ResourceStrings2.GetString2(511156) & imalat.Id
                            ' The failure is logged before the user is asked. On Yes the loop
                            ' continues with the next row, and on No the wait form closes and True
                            ' is returned.
                            Dim mb As Object = PageScraper.RunGuarded(ResourceStrings2.GetString2(511179), msj & ResourceStrings2.GetString2(506234) & sn.Aciklama, Nothing, ErrorHolder.Error)
                            If MsgBox(ResourceStrings2.GetString2(511230) & msj & ResourceStrings2.GetString2(511277), MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, SessionSettings.Value) = MsgBoxResult.No Then
                                SplashScreenManager.CloseForm(False) : Return True
                            End If
                        End If
                    End If

                Else

                    ' Updates follow the insert path, except that they use Sonuc, which carries no
                    ' returned value, and have no branch for the recording user.
                    Dim ds As New Sonuc() : ds = client.ImalatGuncelle(imalat)
                    If ds.Basarili Then
                        Dim v As Integer = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(509423) & IIf(imalat.ImalatMi, ResourceStrings2.GetString2(501667), ResourceStrings2.GetString2(131718)) & ResourceStrings2.GetString2(511547) & dt.Rows(m)(ResourceStrings2.GetString2(20649)), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Parameters)
                    Else
                        If ds.Aciklama Like ResourceStrings2.GetString2(505830) Then
                            Dim v As Integer = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(509423) & IIf(imalat.ImalatMi, ResourceStrings2.GetString2(501667), ResourceStrings2.GetString2(131718)) & ResourceStrings2.GetString2(509534) & dt.Rows(m)(ResourceStrings2.GetString2(20649)), CommandKind.DbConnection.Local, "", 0, "", Nothing, "", DefaultOptions.Parameters)
                        ElseIf ds.Aciklama Like ResourceStrings2.GetString2(510314) Then
                            Dim dt2 As DataTable = AppStartup.QueryTable(ResourceStrings2.GetString2(510452), CommandKind.DbConnection.Local, "", 0)
                            If dt2.Rows.Count > 0 Then
                                Dim elm(dt2.Rows.Count) As String
                                Dim prv As String
                                Dim tkr As String = ""
                                For xx As Integer = 0 To dt2.Rows.Count - 1
                                    If prv <> dt2.Rows(xx)(ResourceStrings2.GetString2(16747)) Then
                                        prv = CStr(dt2.Rows(xx)(ResourceStrings2.GetString2(16747)))
                                        tkr = ""
                                    Else
                                        ' This suffix comes from a different resource than the one
                                        ' used in the insert path.
                                        tkr = tkr & ResourceStrings2.GetString2(48356)
                                    End If
                                    If dt2.Rows(xx)(ResourceStrings2.GetString2(60493)).ToString = ResourceStrings2.GetString2(392848) Then
                                        elm(xx) = ResourceStrings2.GetString2(510916) & tkr & ResourceStrings2.GetString2(40374) & dt2.Rows(xx)(ResourceStrings2.GetString2(20649))
                                    Else
                                        elm(xx) = ResourceStrings2.GetString2(511001) & tkr & ResourceStrings2.GetString2(40374) & dt2.Rows(xx)(ResourceStrings2.GetString2(20649))
                                    End If
                                Next

                                Dim sk As Integer = AppStartup.ExecuteCommand("", CommandKind.DbConnection.Local, "", 0, "", Nothing, ResourceStrings2.GetString2(511137), elm)
                                If (sk < 0) = False Then GoTo Retry
                            End If
                        Else
                            SplashScreenManager.CloseForm(False)
                            Dim msj As String = ResourceStrings2.GetString2(506161) & dt.Rows(m)(ResourceStrings2.GetString2(16747)) & ResourceStrings2.GetString2(20604) & ResourceStrings2.GetString2(20609) & imalat.Aciklama & ResourceStrings2.GetString2(511156) & imalat.Id
                            PageScraper.RunGuarded(ResourceStrings2.GetString2(511179), msj & ResourceStrings2.GetString2(506234) & ds.Aciklama, Nothing, ErrorHolder.Error)
                            If MsgBox(ResourceStrings2.GetString2(511230) & msj & ResourceStrings2.GetString2(511277), MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, SessionSettings.Value) = MsgBoxResult.No Then
                                SplashScreenManager.CloseForm(False) : Return True
                            Else
                                SplashScreenManager.ShowForm(e, GetType(WaitForm1), True, True, False)
                            End If
                        End If
                    End If

                End If
            Next

            ' Reached only after every row has been handled without an early return or a restart.
            SplashScreenManager.CloseForm(False) : Return True
            Finally
                ' Finally also runs when the code leaves through a Return or GoTo Retry, so each
                ' client is closed before a new one is made.
                CloseClient(client)
            End Try

        Catch ex As Exception

            ' Any exception from the query, the service or a type conversion is logged, the wait
            ' form is closed and the message is shown. The method then returns False whatever the
            ' user answers.
            Dim uod = PageScraper.RunGuarded(ResourceStrings2.GetString2(511608), "", Nothing, ex) : SplashScreenManager.CloseForm(False) : Dim askf As MsgBoxResult = MsgBox(ResourceStrings2.GetString2(506832) & ex.Message, MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, SessionSettings.Value)
            Return False
        End Try
    End Function

End Class
