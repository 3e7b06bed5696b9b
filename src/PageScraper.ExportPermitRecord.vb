Partial Public NotInheritable Class PageScraper
    Public Shared Function ExportPermitRecord(e As BuildingPermit, Optional o As ImportForm2 = Nothing) As Boolean
        If IsNothing(o) Then
            Console.WriteLine(ResourceStrings2.GetString2(776561) & e.YibfNo)
        Else
            o.AppendNote(ResourceStrings2.GetString2(776561) & e.YibfNo)
        End If

        Dim grid() As String
        Dim satirIndexi As Integer
        Dim ilkBosSatirIndex, budamaSatirIndex As Integer
        Dim dtPafta, dtBudama As DataTable
        Dim rt, bt, dt, st As String
        Dim dbg, dbgDenetci As Boolean
        Dim sonuc As Integer

        Try
            ReDim grid(EmbeddedData.ReadInt32(201220) * (e.Denetciler.Count + e.KontrolElemanlari.Count + e.Muellifler.Count + EmbeddedData.ReadInt32(201224)) + EmbeddedData.ReadInt32(201228) - 1)
            satirIndexi = EmbeddedData.ReadInt32(201232)

            grid(satirIndexi) = ResourceStrings2.GetString2(776644) & e.YibfNo & ResourceStrings2.GetString2(361012) & ResourceStrings2.GetString2(776759) & ResourceStrings2.GetString2(776772) & ResourceStrings2.GetString2(777350) &
                SqlMetniKacir(e.Durum) & ResourceStrings2.GetString2(40244) & SqlMetniKacir(e.YapiSahibi) & ResourceStrings2.GetString2(40244) & SqlMetniKacir(e.YapiSahibiAdres) & ResourceStrings2.GetString2(40244) &
                SqlMetniKacir(e.Muteahhit) & ResourceStrings2.GetString2(40244) & SqlMetniKacir(e.Pafta) & ResourceStrings2.GetString2(40244) & SqlMetniKacir(e.Mahalle) & ResourceStrings2.GetString2(40244) &
                e.InsaatAlani.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(40244) &
                e.KismiAlan.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(40244) &
                SqlMetniKacir(e.RuhsatNo) & ResourceStrings2.GetString2(62809) & ResourceStrings2.GetString2(35428) & SqlMetniKacir(e.TasiyiciSistem) & ResourceStrings2.GetString2(40244) &
                e.Sozlesmesuresi.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(40244) &
                e.DenetimOraniSozlesme.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(40244) &
                e.DenetimOraniGuncel.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(40244) &
                e.BirimFiyat.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(40244) &
                e.YibfNo & ResourceStrings2.GetString2(62809) &
                IIf(e.AnaYibf > EmbeddedData.ReadInt32(201236), ResourceStrings2.GetString2(35428) & e.AnaYibf & ResourceStrings2.GetString2(35428), ResourceStrings2.GetString2(35431)) &
                ResourceStrings2.GetString2(42852) & SqlMetniKacir(e.RuhsatBilgileri) & ResourceStrings2.GetString2(40244) & SqlMetniKacir(e.SantiyeSefi) & ResourceStrings2.GetString2(40244) &
                SqlMetniKacir(e.YapiSinifi) & ResourceStrings2.GetString2(40244) & e.Idare.Replace(ResourceStrings2.GetString2(35428), "") &
                ResourceStrings2.GetString2(777369) & ResourceStrings2.GetString2(490544) & ResourceStrings2.GetString2(777376) & ResourceStrings2.GetString2(776759) & ResourceStrings2.GetString2(777387) &
                IIf(e.AnaYibf > EmbeddedData.ReadInt32(201240), ResourceStrings2.GetString2(35428) & e.AnaYibf & ResourceStrings2.GetString2(35428), ResourceStrings2.GetString2(35431)) &
                ResourceStrings2.GetString2(777468) & SqlMetniKacir(e.Durum) & ResourceStrings2.GetString2(764787) & e.Idare.Replace(ResourceStrings2.GetString2(35428), "") &
                ResourceStrings2.GetString2(777485) & SqlMetniKacir(e.YapiSahibi) & ResourceStrings2.GetString2(777518) & SqlMetniKacir(e.YapiSahibiAdres) & ResourceStrings2.GetString2(777563) &
                SqlMetniKacir(e.Muteahhit) & ResourceStrings2.GetString2(777594) & SqlMetniKacir(e.Pafta) & ResourceStrings2.GetString2(777617) & SqlMetniKacir(e.Mahalle) & ResourceStrings2.GetString2(777644) &
                e.InsaatAlani.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(62809) & ResourceStrings2.GetString2(777679) &
                e.KismiAlan.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(777706) &
                SqlMetniKacir(e.RuhsatNo) & ResourceStrings2.GetString2(777735) & SqlMetniKacir(e.TasiyiciSistem) & ResourceStrings2.GetString2(777776) &
                e.Sozlesmesuresi.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(777797) &
                e.DenetimOraniSozlesme.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(777844) &
                e.DenetimOraniGuncel.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(777893) &
                e.BirimFiyat.ToString().Replace(ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)) & ResourceStrings2.GetString2(777926) &
                SqlMetniKacir(e.RuhsatBilgileri) & ResourceStrings2.GetString2(777969) & SqlMetniKacir(e.SantiyeSefi) & ResourceStrings2.GetString2(778004) & SqlMetniKacir(e.YapiSinifi) &
                ResourceStrings2.GetString2(107896) & e.YibfNo & ResourceStrings2.GetString2(750112)

            satirIndexi += EmbeddedData.ReadInt32(201244)
            grid(satirIndexi) = ResourceStrings2.GetString2(778037) & e.YibfNo & ResourceStrings2.GetString2(361012) & ResourceStrings2.GetString2(778162) & e.YibfNo &
                ResourceStrings2.GetString2(36914) & e.KatAdedi & ResourceStrings2.GetString2(42852) &
                IIf(e.SanayiiSitesimi, EmbeddedData.ReadInt32(201248), EmbeddedData.ReadInt32(201252)) & ResourceStrings2.GetString2(777369)

            If Not IsNothing(e.RuhsatTarihi) Then
                rt = ResourceStrings2.GetString2(35428) & CommandKind.FormatDate(CDate(e.RuhsatTarihi), ResourceStrings2.GetString2(19945)) & ResourceStrings2.GetString2(35428)
            Else
                rt = ResourceStrings2.GetString2(35431)
            End If

            If Not IsNothing(e.BitirmeTarihi) Then
                bt = ResourceStrings2.GetString2(35428) & CommandKind.FormatDate(CDate(e.BitirmeTarihi), ResourceStrings2.GetString2(19945)) & ResourceStrings2.GetString2(35428)
            Else
                bt = ResourceStrings2.GetString2(35431)
            End If

            If Not IsNothing(e.DagitimTarihi) Then
                dt = ResourceStrings2.GetString2(35428) & CommandKind.FormatDate(CDate(e.DagitimTarihi), ResourceStrings2.GetString2(19945)) & ResourceStrings2.GetString2(35428)
            Else
                dt = ResourceStrings2.GetString2(35431)
            End If

            If Not IsNothing(e.SozlesmeTarihi) Then
                st = ResourceStrings2.GetString2(35428) & CommandKind.FormatDate(CDate(e.SozlesmeTarihi), ResourceStrings2.GetString2(19945)) & ResourceStrings2.GetString2(35428)
            Else
                st = ResourceStrings2.GetString2(35431)
                If Not IsNothing(e.DagitimTarihi) Then
                    satirIndexi += EmbeddedData.ReadInt32(201276)
                    grid(satirIndexi) = ResourceStrings2.GetString2(778298) & e.YibfNo & ResourceStrings2.GetString2(778425) & e.YibfNo & ResourceStrings2.GetString2(778510) & e.YibfNo &
                        ResourceStrings2.GetString2(778776) & e.YibfNo & ResourceStrings2.GetString2(778819) &
                        CommandKind.FormatDate(DateAdd(CType(EmbeddedData.ReadInt32(201324), DateInterval), EmbeddedData.ReadDouble(201328), CDate(e.DagitimTarihi)), ResourceStrings2.GetString2(19945)) &
                        ResourceStrings2.GetString2(778914)
                    satirIndexi += EmbeddedData.ReadInt32(201340)
                    grid(satirIndexi) = ResourceStrings2.GetString2(778298) & e.YibfNo & ResourceStrings2.GetString2(778925) & e.YibfNo & ResourceStrings2.GetString2(779004) & e.YibfNo &
                        ResourceStrings2.GetString2(779204) & e.YibfNo & ResourceStrings2.GetString2(779241) &
                        CommandKind.FormatDate(DateAdd(CType(EmbeddedData.ReadInt32(201388), DateInterval), EmbeddedData.ReadDouble(201392), CDate(e.DagitimTarihi)), ResourceStrings2.GetString2(19945)) &
                        ResourceStrings2.GetString2(779270)
                End If
            End If

            satirIndexi += EmbeddedData.ReadInt32(201404)
            grid(satirIndexi) = ResourceStrings2.GetString2(779281) & e.YibfNo & ResourceStrings2.GetString2(779406) & e.YibfNo &
                ResourceStrings2.GetString2(36914) & rt & ResourceStrings2.GetString2(36914) & bt & ResourceStrings2.GetString2(36914) & dt & ResourceStrings2.GetString2(36914) & st &
                ResourceStrings2.GetString2(779614) & rt & ResourceStrings2.GetString2(779750) & bt & ResourceStrings2.GetString2(779769) & dt & ResourceStrings2.GetString2(779788) & st &
                ResourceStrings2.GetString2(779809) & e.YibfNo & ResourceStrings2.GetString2(750112)

            satirIndexi += EmbeddedData.ReadInt32(201504)
            dtPafta = AppStartup.QueryTable(ResourceStrings2.GetString2(779886) & e.YibfNo, CType(EmbeddedData.ReadInt32(201508), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(201512))
            For ilkBosSatirIndex = EmbeddedData.ReadInt32(201516) To dtPafta.Rows.Count - EmbeddedData.ReadInt32(201520) Step EmbeddedData.ReadInt32(201564)

                dbg = CBool(EmbeddedData.ReadInt32(201524))
                For Each dd In e.Muellifler
                    If dtPafta.Rows(ilkBosSatirIndex)(ResourceStrings2.GetString2(18382)) = dd.ApplicationNo Then dbg = CBool(EmbeddedData.ReadInt32(201532))
                Next
                If dbg = CBool(EmbeddedData.ReadInt32(201536)) Then
                    sonuc = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(779971) & dtPafta.Rows(ilkBosSatirIndex)(ResourceStrings2.GetString2(18382)) & ResourceStrings2.GetString2(480135) & e.YibfNo,
                        CType(EmbeddedData.ReadInt32(201540), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(201544), "", Nothing, "", DefaultOptions.Value)
                    If sonuc < EmbeddedData.ReadInt32(201548) Then
                        Dim hataGonderildi As Boolean = CommandKind.RunGuarded(
                            ResourceStrings2.GetString2(780074),
                            ResourceStrings2.GetString2(780117) & e.YibfNo,
                            ExportContext.AuthCredentials.UserName,
                            "",
                            {CStr(ResourceStrings2.GetString2(779971) & dtPafta.Rows(ilkBosSatirIndex)(ResourceStrings2.GetString2(18382)) & ResourceStrings2.GetString2(480135) & e.YibfNo)},
                            ErrorHolder.Error)
                        ShowBalloonTip(
                            ResourceStrings2.GetString2(780128),
                            ResourceStrings2.GetString2(780163),
                            CType(EmbeddedData.ReadInt32(201552), ToolTipIcon),
                            EmbeddedData.ReadInt32(201556),
                            Nothing,
                            ErrorNotificationHolder.ErrorNotification)
                        Return CBool(EmbeddedData.ReadInt32(201560))
                    End If
                End If
            Next

            ' Muellif ekle
            For Each m In e.Muellifler
                If m.ApplicationNo <> "" And IsNumeric(m.ApplicationNo) Then
                    satirIndexi += EmbeddedData.ReadInt32(201580)
                    grid(satirIndexi) = ResourceStrings2.GetString2(780200) & m.ApplicationNo & ResourceStrings2.GetString2(780321) & m.ApplicationNo & ResourceStrings2.GetString2(40244) &
                        SqlMetniKacir(m.ApplicantName) & ResourceStrings2.GetString2(40244) & SqlMetniKacir(m.Status) & ResourceStrings2.GetString2(40244) & SqlMetniKacir(m.Summary) & ResourceStrings2.GetString2(40244) &
                        SqlMetniKacir(m.Location) & ResourceStrings2.GetString2(40244) & SqlMetniKacir(m.DistrictName) & ResourceStrings2.GetString2(780513) & SqlMetniKacir(m.ApplicantName) & ResourceStrings2.GetString2(780624) &
                        SqlMetniKacir(m.Status) & ResourceStrings2.GetString2(42995) & SqlMetniKacir(m.Summary) & ResourceStrings2.GetString2(43016) & SqlMetniKacir(m.Location) & ResourceStrings2.GetString2(780651) &
                        SqlMetniKacir(m.DistrictName) & ResourceStrings2.GetString2(461731) & m.ApplicationNo & ResourceStrings2.GetString2(780672)
                    satirIndexi += EmbeddedData.ReadInt32(201696)
                    grid(satirIndexi) = ResourceStrings2.GetString2(780685) & e.YibfNo & ResourceStrings2.GetString2(780815) & m.ApplicationNo & ResourceStrings2.GetString2(780846) &
                        m.ApplicationNo & ResourceStrings2.GetString2(40244) & e.YibfNo & ResourceStrings2.GetString2(40244) & m.Kind & ResourceStrings2.GetString2(781010) &
                        m.Kind & ResourceStrings2.GetString2(107896) & e.YibfNo & ResourceStrings2.GetString2(780815) & m.ApplicationNo & ResourceStrings2.GetString2(780672)

                ElseIf m.ApplicantName <> "" And m.ApplicantName <> ResourceStrings2.GetString2(781142) Then
                    satirIndexi += EmbeddedData.ReadInt32(201796)
                    grid(satirIndexi) = ResourceStrings2.GetString2(781191) & SqlMetniKacir(m.ApplicantName) & ResourceStrings2.GetString2(781310) & SqlMetniKacir(m.Kind) & ResourceStrings2.GetString2(781347) &
                        SqlMetniKacir(m.ApplicantName) & ResourceStrings2.GetString2(40244) & SqlMetniKacir(m.Status) & ResourceStrings2.GetString2(40244) & SqlMetniKacir(m.Kind) & ResourceStrings2.GetString2(40244) &
                        SqlMetniKacir(m.Summary) & ResourceStrings2.GetString2(40244) & SqlMetniKacir(m.Location) & ResourceStrings2.GetString2(781529)
                End If
            Next

            satirIndexi += EmbeddedData.ReadInt32(201864)
            dtBudama = AppStartup.QueryTable(ResourceStrings2.GetString2(781546) & e.YibfNo, CType(EmbeddedData.ReadInt32(201868), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(201872))
            For budamaSatirIndex = EmbeddedData.ReadInt32(201876) To dtBudama.Rows.Count - EmbeddedData.ReadInt32(201880) Step EmbeddedData.ReadInt32(201932)

                dbgDenetci = CBool(EmbeddedData.ReadInt32(201884))
                For Each dd In e.Denetciler
                    If dtBudama.Rows(budamaSatirIndex)(ResourceStrings2.GetString2(18382)) = dd.ApplicationNo Then dbgDenetci = CBool(EmbeddedData.ReadInt32(201892))
                Next
                For Each dd In e.KontrolElemanlari
                    If dtBudama.Rows(budamaSatirIndex)(ResourceStrings2.GetString2(18382)) = dd.ApplicationNo Then dbgDenetci = CBool(EmbeddedData.ReadInt32(201900))
                Next
                If dbgDenetci = CBool(EmbeddedData.ReadInt32(201904)) Then
                    sonuc = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(479890) & dtBudama.Rows(budamaSatirIndex)(ResourceStrings2.GetString2(18382)) & ResourceStrings2.GetString2(480135) & e.YibfNo,
                        CType(EmbeddedData.ReadInt32(201908), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(201912), "", Nothing, "", DefaultOptions.Value)
                    If sonuc < EmbeddedData.ReadInt32(201916) Then
                        Dim hataGonderildi As Boolean = CommandKind.RunGuarded(
                            ResourceStrings2.GetString2(781633),
                            ResourceStrings2.GetString2(780117) & e.YibfNo,
                            ExportContext.AuthCredentials.UserName,
                            "",
                            {CStr(ResourceStrings2.GetString2(479890) & dtBudama.Rows(budamaSatirIndex)(ResourceStrings2.GetString2(18382)) & ResourceStrings2.GetString2(480135) & e.YibfNo)},
                            ErrorHolder.Error)
                        Dim cCn As Boolean = ShowBalloonTip(
                            ResourceStrings2.GetString2(780128),
                            ResourceStrings2.GetString2(781676),
                            CType(EmbeddedData.ReadInt32(201920), ToolTipIcon),
                            EmbeddedData.ReadInt32(201924),
                            Nothing,
                            ErrorNotificationHolder.ErrorNotification)
                        Return CBool(EmbeddedData.ReadInt32(201928))
                    End If
                End If
            Next

            ' Denetci ekle
            For Each m In e.Denetciler
                If m.ApplicationNo <> "" And IsNumeric(m.ApplicationNo) Then
                    satirIndexi += EmbeddedData.ReadInt32(201948)
                    grid(satirIndexi) = ResourceStrings2.GetString2(781713) & m.ApplicationNo & ResourceStrings2.GetString2(781836) & m.ApplicationNo & ResourceStrings2.GetString2(40244) &
                        SqlMetniKacir(m.ApplicantName) & ResourceStrings2.GetString2(40244) & m.Status & ResourceStrings2.GetString2(40244) & m.Kind & ResourceStrings2.GetString2(782006) &
                        SqlMetniKacir(m.ApplicantName) & ResourceStrings2.GetString2(780624) & m.Status & ResourceStrings2.GetString2(782119) & m.Kind & ResourceStrings2.GetString2(461731) &
                        m.ApplicationNo & ResourceStrings2.GetString2(780672)
                    satirIndexi += EmbeddedData.ReadInt32(202032)
                    grid(satirIndexi) = ResourceStrings2.GetString2(782144) & e.YibfNo & ResourceStrings2.GetString2(780815) & m.ApplicationNo & ResourceStrings2.GetString2(782276) &
                        m.ApplicationNo & ResourceStrings2.GetString2(40244) & e.YibfNo & ResourceStrings2.GetString2(40244) & m.Kind & ResourceStrings2.GetString2(782438) &
                        m.Kind & ResourceStrings2.GetString2(107896) & e.YibfNo & ResourceStrings2.GetString2(780815) & m.ApplicationNo & ResourceStrings2.GetString2(780672)
                Else
                    If Debugger.IsAttached Then Debugger.Break()
                End If
            Next

            satirIndexi += EmbeddedData.ReadInt32(202108)

            For Each m In e.KontrolElemanlari
                If m.ApplicationNo <> "" And IsNumeric(m.ApplicationNo) Then
                    grid(satirIndexi) = ResourceStrings2.GetString2(781713) & m.ApplicationNo & ResourceStrings2.GetString2(781836) & m.ApplicationNo & ResourceStrings2.GetString2(40244) &
                        SqlMetniKacir(m.ApplicantName) & ResourceStrings2.GetString2(40244) & m.Status & ResourceStrings2.GetString2(40244) & m.Kind & ResourceStrings2.GetString2(782006) &
                        SqlMetniKacir(m.ApplicantName) & ResourceStrings2.GetString2(780624) & m.Status & ResourceStrings2.GetString2(782119) & m.Kind & ResourceStrings2.GetString2(461731) &
                        m.ApplicationNo & ResourceStrings2.GetString2(780672)
                    satirIndexi += EmbeddedData.ReadInt32(202204)
                    grid(satirIndexi) = ResourceStrings2.GetString2(782144) & e.YibfNo & ResourceStrings2.GetString2(780815) & m.ApplicationNo & ResourceStrings2.GetString2(782276) &
                        m.ApplicationNo & ResourceStrings2.GetString2(40244) & e.YibfNo & ResourceStrings2.GetString2(40244) & m.Kind & ResourceStrings2.GetString2(782438) &
                        m.Kind & ResourceStrings2.GetString2(107896) & e.YibfNo & ResourceStrings2.GetString2(780815) & m.ApplicationNo & ResourceStrings2.GetString2(780672)
                    satirIndexi += EmbeddedData.ReadInt32(202280)
                Else
                    If Debugger.IsAttached Then Debugger.Break()
                End If
            Next

            If Not IsNothing(e.YapiSahibiTel) Then
                If e.YapiSahibiTel.Trim() <> "" Then
                    grid(satirIndexi) = ResourceStrings2.GetString2(782568) & e.YibfNo & ResourceStrings2.GetString2(782708) &
                        Mid(e.YapiSahibiTel.Trim(), EmbeddedData.ReadInt32(202320), EmbeddedData.ReadInt32(202324)) &
                        ResourceStrings2.GetString2(782731) & e.YibfNo & ResourceStrings2.GetString2(40244) &
                        SqlMetniKacir(Mid(e.YapiSahibi.Trim(), EmbeddedData.ReadInt32(202344), EmbeddedData.ReadInt32(202348))) &
                        ResourceStrings2.GetString2(782909) &
                        Mid(e.YapiSahibiTel.Trim(), EmbeddedData.ReadInt32(202360), EmbeddedData.ReadInt32(202364)) &
                        ResourceStrings2.GetString2(782944)
                End If
            End If

            sonuc = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(202372), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(202376), "", Nothing, ResourceStrings2.GetString2(782953), grid)

            If sonuc < EmbeddedData.ReadInt32(202380) Then
                Dim eks1 As Boolean = CommandKind.RunGuarded(
                   ResourceStrings2.GetString2(782984),
                   ResourceStrings2.GetString2(780117) & e.YibfNo,
                   ExportContext.AuthCredentials.UserName,
                   "",
                   grid,
                   ErrorHolder.Error)

                Dim eks2 As Boolean = ShowBalloonTip(
                   ResourceStrings2.GetString2(783027),
                   ResourceStrings2.GetString2(783062) & e.YibfNo & ResourceStrings2.GetString2(783101),
                   CType(EmbeddedData.ReadInt32(202384), ToolTipIcon),
                   EmbeddedData.ReadInt32(202388),
                   Nothing,
                   ErrorNotificationHolder.ErrorNotification)
                Return CBool(EmbeddedData.ReadInt32(202392))
            End If
            Return CBool(EmbeddedData.ReadInt32(202396))
        Catch ex As Exception
            If Not IsNothing(o) Then o.AppendNote(ResourceStrings2.GetString2(783152) & ex.Message)
            If Debugger.IsAttached Then
                CommandKind.DebugPause(EmbeddedData.ReadInt32(202404))
                Debugger.Break()
            End If
        End Try
        Return False
    End Function

    Private Shared Function SqlMetniKacir(s As String) As String
        If s Is Nothing Then Return s
        Dim q As String = ResourceStrings2.GetString2(35428)
        Return s.Replace(q, q & q)
    End Function
End Class
