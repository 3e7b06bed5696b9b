Partial Public NotInheritable Class ImportForm2
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function ProcessRecord(e As String, o As PageScraper.Report, q As String) As Boolean
        Dim result As Boolean
        Dim message As String = Nothing
        Dim detail As String = Nothing
        Dim table As DataTable = Nothing
        Dim notes As String = Nothing
        Dim affected As Integer
        Dim commands() As String = Nothing
        Dim historyTable As DataTable = Nothing
        AppendNote(SharedHolder432.Concat(ResourceStrings2.GetString2(463973), Atoll.ToText(o.IssuedOn), ResourceStrings2.GetString2(464078), o.Subject))
        Try
            commands = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(128660))
            Dim parts() As String
            Dim subject, subjectCheck, subjectText As String
            Dim flag, cond As Boolean
            Dim groupFlag As Integer
            flag = (If(SlotHolder011.MatchesPattern(o.Sender, NickelHolder.Concat(ResourceStrings2.GetString2(464101), q), CType(EmbeddedData.ReadInt32(128664), CompareMethod)), 1, 0) = EmbeddedData.ReadInt32(128668)) And (If(SharedHolder048.CompareText(o.Sender, "", EmbeddedData.ReadInt32(128672) <> 0) = EmbeddedData.ReadInt32(128676), 1, 0) = EmbeddedData.ReadInt32(128680))
            If flag Then
                o.IsFinal = EmbeddedData.ReadInt32(128684) <> 0
            End If
            flag = (If(SlotHolder011.MatchesPattern(o.Sender, NickelHolder.Concat(ResourceStrings2.GetString2(464101), q), CType(EmbeddedData.ReadInt32(128688), CompareMethod)), 1, 0) = EmbeddedData.ReadInt32(128692)) And (If(SharedHolder048.CompareText(o.Sender, "", EmbeddedData.ReadInt32(128696) <> 0) = EmbeddedData.ReadInt32(128700), 1, 0) = EmbeddedData.ReadInt32(128704))
            If flag Then
                commands(EmbeddedData.ReadInt32(128708)) = SharedHolder432.Concat(ResourceStrings2.GetString2(464106), o.Sender, ResourceStrings2.GetString2(464238), InstanceHolder02.ToText(o.Number))
                affected = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(128712), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(128716), "", Nothing, ResourceStrings2.GetString2(15073), commands)
                flag = affected < EmbeddedData.ReadInt32(128720)
                If flag Then
                    CommandKind.WriteLog(ResourceStrings2.GetString2(464317), NickelHolder.Concat(ResourceStrings2.GetString2(464380), commands(EmbeddedData.ReadInt32(128724))), ExportContext.AuthCredentials.UserName, "", commands, ErrorHolder.Error)
                    PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), ResourceStrings2.GetString2(464389), CType(EmbeddedData.ReadInt32(128728), ToolTipIcon), EmbeddedData.ReadInt32(128732), Nothing, ErrorNotificationHolder.ErrorNotification)
                    Return EmbeddedData.ReadInt32(128736) <> 0
                End If
                Return EmbeddedData.ReadInt32(128740) <> 0
            End If
            table = AppStartup.QueryTable(NickelHolder.Concat(ResourceStrings2.GetString2(276898), InstanceHolder02.ToText(o.Revision)), CType(EmbeddedData.ReadInt32(128744), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(128748))
            flag = PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(128752)
            If flag Then
                cond = (If(SlotHolder011.MatchesPattern(o.Subject, ResourceStrings2.GetString2(464428), CType(EmbeddedData.ReadInt32(128756), CompareMethod)), 1, 0) = EmbeddedData.ReadInt32(128760))
                If cond Then
                    CommandKind.WriteLog(ResourceStrings2.GetString2(464443), ResourceStrings2.GetString2(464506), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                    PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(464543), NickelHolder.Concat(InstanceHolder02.ToText(o.Revision), ResourceStrings2.GetString2(464574)), CType(EmbeddedData.ReadInt32(128764), ToolTipIcon), EmbeddedData.ReadInt32(128768), Nothing, ErrorNotificationHolder.ErrorNotification)
                    cond = PhotoHolder046.Check()
                    If cond Then
                        Return EmbeddedData.ReadInt32(128772) <> 0
                    End If
                    Return EmbeddedData.ReadInt32(128776) <> 0
                End If
            Else
                cond = PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) > EmbeddedData.ReadInt32(128780)
                If cond Then
                    parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(128784))
                    parts(EmbeddedData.ReadInt32(128788)) = ResourceStrings2.GetString2(464605)
                    parts(EmbeddedData.ReadInt32(128792)) = InstanceHolder02.ToText(o.Revision)
                    parts(EmbeddedData.ReadInt32(128796)) = ResourceStrings2.GetString2(464698)
                    parts(EmbeddedData.ReadInt32(128800)) = InstanceHolder02.ToText(o.Revision)
                    parts(EmbeddedData.ReadInt32(128804)) = ResourceStrings2.GetString2(464842)
                    affected = AppStartup.ExecuteCommand(Cobalt.Join(parts), CType(EmbeddedData.ReadInt32(128808), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(128812), "", Nothing, "", DefaultOptions.Empty)
                    parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(128816))
                    parts(EmbeddedData.ReadInt32(128820)) = ResourceStrings2.GetString2(464869)
                    parts(EmbeddedData.ReadInt32(128824)) = InstanceHolder02.ToText(o.Revision)
                    parts(EmbeddedData.ReadInt32(128828)) = ResourceStrings2.GetString2(464962)
                    parts(EmbeddedData.ReadInt32(128832)) = InstanceHolder02.ToText(o.Revision)
                    parts(EmbeddedData.ReadInt32(128836)) = ResourceStrings2.GetString2(464842)
                    affected = AppStartup.ExecuteCommand(Cobalt.Join(parts), CType(EmbeddedData.ReadInt32(128840), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(128844), "", Nothing, "", DefaultOptions.Empty)
                    table = AppStartup.QueryTable(NickelHolder.Concat(ResourceStrings2.GetString2(276898), InstanceHolder02.ToText(o.Revision)), CType(EmbeddedData.ReadInt32(128848), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(128852))
                    cond = PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(128856)
                    If cond Then
                        flag = SharedHolder048.CompareText(PhotoHolder080.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(128860)), ResourceStrings2.GetString2(88375))), "", EmbeddedData.ReadInt32(128864) <> 0) = EmbeddedData.ReadInt32(128868)
                        If flag Then RowFieldSetter.SetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(128872)), ResourceStrings2.GetString2(88375), Vortex.Parse(ResourceStrings2.GetString2(453645)))
                    End If
                Else
                    cond = PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(128876)
                    If cond Then
                        flag = SharedHolder048.CompareText(PhotoHolder080.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(128880)), ResourceStrings2.GetString2(88375))), "", EmbeddedData.ReadInt32(128884) <> 0) = EmbeddedData.ReadInt32(128888)
                        If flag Then RowFieldSetter.SetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(128892)), ResourceStrings2.GetString2(88375), Vortex.Parse(ResourceStrings2.GetString2(453645)))
                    End If
                End If
            End If
            notes = o.Notes
            PhotoHolder046.Check()
            subject = o.Subject
            If SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(101338), EmbeddedData.ReadInt32(128896) <> 0) = EmbeddedData.ReadInt32(128900) OrElse
               SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(101403), EmbeddedData.ReadInt32(128904) <> 0) = EmbeddedData.ReadInt32(128908) OrElse
               SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(101484), EmbeddedData.ReadInt32(128912) <> 0) = EmbeddedData.ReadInt32(128916) OrElse
               SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(101541), EmbeddedData.ReadInt32(128920) <> 0) = EmbeddedData.ReadInt32(128924) OrElse
               SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(101620), EmbeddedData.ReadInt32(128928) <> 0) = EmbeddedData.ReadInt32(128932) OrElse
               SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(101721), EmbeddedData.ReadInt32(128936) <> 0) = EmbeddedData.ReadInt32(128940) Then
                groupFlag = EmbeddedData.ReadInt32(128948)
            Else
                groupFlag = EmbeddedData.ReadInt32(128944)
            End If
            cond = (groupFlag And &HFF) <> 0
            If cond Then
                flag = TrySendNotification(o, SharedHolder021.ToDate(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(128952)), ResourceStrings2.GetString2(88375))))
                If flag Then
                    recordUpdated = EmbeddedData.ReadInt32(128956) <> 0
                Else
                    Return EmbeddedData.ReadInt32(128960) <> 0
                End If
                subjectCheck = o.Subject
                cond = SharedHolder048.CompareText(subjectCheck, ResourceStrings2.GetString2(101338), EmbeddedData.ReadInt32(128964) <> 0) = EmbeddedData.ReadInt32(128968)
                If cond Then
                    flag = (If(RecordImporter.TryImport(o, notes, message, table, detail), 1, 0) = EmbeddedData.ReadInt32(128972))
                    If flag Then
                        CommandKind.WriteLog(NickelHolder.Concat(ResourceStrings2.GetString2(105994), o.Subject), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                        PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), NickelHolder.Concat(ResourceStrings2.GetString2(106101), InstanceHolder02.ToText(o.Number)), CType(EmbeddedData.ReadInt32(128976), ToolTipIcon), EmbeddedData.ReadInt32(128980), Nothing, ErrorNotificationHolder.ErrorNotification)
                        Return EmbeddedData.ReadInt32(128984) <> 0
                    End If
                    Return EmbeddedData.ReadInt32(128988) <> 0
                End If
                cond = SharedHolder048.CompareText(subjectCheck, ResourceStrings2.GetString2(101541), EmbeddedData.ReadInt32(128992) <> 0) = EmbeddedData.ReadInt32(128996)
                If cond Then
                    flag = (If(RecordImporter.ExportTable2(o, notes, message, table, detail), 1, 0) = EmbeddedData.ReadInt32(129000))
                    If flag Then
                        CommandKind.WriteLog(NickelHolder.Concat(ResourceStrings2.GetString2(105994), o.Subject), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                        PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), NickelHolder.Concat(ResourceStrings2.GetString2(106188), InstanceHolder02.ToText(o.Number)), CType(EmbeddedData.ReadInt32(129004), ToolTipIcon), EmbeddedData.ReadInt32(129008), Nothing, ErrorNotificationHolder.ErrorNotification)
                        Return EmbeddedData.ReadInt32(129012) <> 0
                    End If
                    Return EmbeddedData.ReadInt32(129016) <> 0
                End If
                cond = SharedHolder048.CompareText(subjectCheck, ResourceStrings2.GetString2(101403), EmbeddedData.ReadInt32(129020) <> 0) = EmbeddedData.ReadInt32(129024)
                If cond Then
                    flag = (If(RecordImporter.ImportTable2(o, notes, message, table, detail), 1, 0) = EmbeddedData.ReadInt32(129028))
                    If flag Then
                        CommandKind.WriteLog(NickelHolder.Concat(ResourceStrings2.GetString2(105994), o.Subject), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                        PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), NickelHolder.Concat(ResourceStrings2.GetString2(106255), InstanceHolder02.ToText(o.Number)), CType(EmbeddedData.ReadInt32(129032), ToolTipIcon), EmbeddedData.ReadInt32(129036), Nothing, ErrorNotificationHolder.ErrorNotification)
                        Return EmbeddedData.ReadInt32(129040) <> 0
                    End If
                    Return EmbeddedData.ReadInt32(129044) <> 0
                End If
                cond = SharedHolder048.CompareText(subjectCheck, ResourceStrings2.GetString2(101620), EmbeddedData.ReadInt32(129048) <> 0) = EmbeddedData.ReadInt32(129052)
                If cond Then
                    flag = (If(RecordImporter.ImportRecords(o, notes, message, table, detail), 1, 0) = EmbeddedData.ReadInt32(129056))
                    If flag Then
                        CommandKind.WriteLog(NickelHolder.Concat(ResourceStrings2.GetString2(105994), o.Subject), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                        PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), NickelHolder.Concat(ResourceStrings2.GetString2(106316), InstanceHolder02.ToText(o.Number)), CType(EmbeddedData.ReadInt32(129060), ToolTipIcon), EmbeddedData.ReadInt32(129064), Nothing, ErrorNotificationHolder.ErrorNotification)
                        Return EmbeddedData.ReadInt32(129068) <> 0
                    End If
                    Return EmbeddedData.ReadInt32(129072) <> 0
                End If
                cond = SharedHolder048.CompareText(subjectCheck, ResourceStrings2.GetString2(101484), EmbeddedData.ReadInt32(129076) <> 0) = EmbeddedData.ReadInt32(129080)
                If cond Then
                    flag = (If(RecordImporter.ImportDocuments(o, notes, message, table, detail), 1, 0) = EmbeddedData.ReadInt32(129084))
                    If flag Then
                        CommandKind.WriteLog(NickelHolder.Concat(ResourceStrings2.GetString2(105994), o.Subject), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                        PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), NickelHolder.Concat(ResourceStrings2.GetString2(106375), InstanceHolder02.ToText(o.Number)), CType(EmbeddedData.ReadInt32(129088), ToolTipIcon), EmbeddedData.ReadInt32(129092), Nothing, ErrorNotificationHolder.ErrorNotification)
                        Return EmbeddedData.ReadInt32(129096) <> 0
                    End If
                    Return EmbeddedData.ReadInt32(129100) <> 0
                End If
                cond = SharedHolder048.CompareText(subjectCheck, ResourceStrings2.GetString2(101721), EmbeddedData.ReadInt32(129104) <> 0) = EmbeddedData.ReadInt32(129108)
                If cond Then
                    flag = (If(RecordImporter.ImportAttachments(o, notes, message, table, detail), 1, 0) = EmbeddedData.ReadInt32(129112))
                    If flag Then
                        CommandKind.WriteLog(NickelHolder.Concat(ResourceStrings2.GetString2(105994), o.Subject), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                        PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), NickelHolder.Concat(ResourceStrings2.GetString2(106434), InstanceHolder02.ToText(o.Number)), CType(EmbeddedData.ReadInt32(129116), ToolTipIcon), EmbeddedData.ReadInt32(129120), Nothing, ErrorNotificationHolder.ErrorNotification)
                        Return EmbeddedData.ReadInt32(129124) <> 0
                    End If
                    Return EmbeddedData.ReadInt32(129128) <> 0
                End If
            Else
                cond = SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(101792), EmbeddedData.ReadInt32(129132) <> 0) = EmbeddedData.ReadInt32(129136)
                If cond Then
                    flag = TrySendNotification(o, SharedHolder021.ToDate(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(129140)), ResourceStrings2.GetString2(88375))))
                    If flag Then
                        recordUpdated = EmbeddedData.ReadInt32(129144) <> 0
                        Return EmbeddedData.ReadInt32(129148) <> 0
                    End If
                    Return EmbeddedData.ReadInt32(129152) <> 0
                End If
                cond = SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(101855), EmbeddedData.ReadInt32(129156) <> 0) = EmbeddedData.ReadInt32(129160)
                If cond Then
                    flag = (If(RecordImporter.ImportRows(o, notes, message, table, detail), 1, 0) = EmbeddedData.ReadInt32(129164))
                    If flag Then
                        CommandKind.WriteLog(NickelHolder.Concat(ResourceStrings2.GetString2(106493), o.Subject), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                        PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), NickelHolder.Concat(ResourceStrings2.GetString2(106554), InstanceHolder02.ToText(o.Number)), CType(EmbeddedData.ReadInt32(129168), ToolTipIcon), EmbeddedData.ReadInt32(129172), Nothing, ErrorNotificationHolder.ErrorNotification)
                        Return EmbeddedData.ReadInt32(129176) <> 0
                    End If
                    cond = TrySendNotification(o, SharedHolder021.ToDate(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(129180)), ResourceStrings2.GetString2(88375))))
                    If cond Then
                        recordUpdated = EmbeddedData.ReadInt32(129184) <> 0
                        Return EmbeddedData.ReadInt32(129188) <> 0
                    End If
                Else
                    cond = SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(101912), EmbeddedData.ReadInt32(129192) <> 0) = EmbeddedData.ReadInt32(129196)
                    If cond Then
                        flag = (If(RecordImporter.ImportRows2(o, notes, message, table, detail), 1, 0) = EmbeddedData.ReadInt32(129200))
                        If flag Then
                            CommandKind.WriteLog(NickelHolder.Concat(ResourceStrings2.GetString2(106493), o.Subject), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                            PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), NickelHolder.Concat(ResourceStrings2.GetString2(106659), InstanceHolder02.ToText(o.Number)), CType(EmbeddedData.ReadInt32(129204), ToolTipIcon), EmbeddedData.ReadInt32(129208), Nothing, ErrorNotificationHolder.ErrorNotification)
                            Return EmbeddedData.ReadInt32(129212) <> 0
                        End If
                        cond = TrySendNotification(o, SharedHolder021.ToDate(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(129216)), ResourceStrings2.GetString2(88375))))
                        If cond Then
                            recordUpdated = EmbeddedData.ReadInt32(129220) <> 0
                            Return EmbeddedData.ReadInt32(129224) <> 0
                        End If
                    Else
                        If SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(101967), EmbeddedData.ReadInt32(129228) <> 0) = EmbeddedData.ReadInt32(129232) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102032), EmbeddedData.ReadInt32(129236) <> 0) = EmbeddedData.ReadInt32(129240) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102113), EmbeddedData.ReadInt32(129244) <> 0) = EmbeddedData.ReadInt32(129248) Then
                            groupFlag = EmbeddedData.ReadInt32(129256)
                        Else
                            groupFlag = EmbeddedData.ReadInt32(129252)
                        End If
                        cond = (groupFlag And &HFF) <> 0
                        If cond Then
                            flag = TrySendNotification(o, SharedHolder021.ToDate(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(129260)), ResourceStrings2.GetString2(88375))))
                            If flag Then
                                recordUpdated = EmbeddedData.ReadInt32(129264) <> 0
                                Return EmbeddedData.ReadInt32(129268) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(129272) <> 0
                        End If
                        cond = SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102190), EmbeddedData.ReadInt32(129276) <> 0) = EmbeddedData.ReadInt32(129280)
                        If cond Then
                            flag = (If(RecordImporter.ImportRecords2(o, notes, message, table, detail), 1, 0) = EmbeddedData.ReadInt32(129284))
                            If flag Then
                                CommandKind.WriteLog(NickelHolder.Concat(ResourceStrings2.GetString2(106493), o.Subject), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), NickelHolder.Concat(ResourceStrings2.GetString2(106738), InstanceHolder02.ToText(o.Number)), CType(EmbeddedData.ReadInt32(129288), ToolTipIcon), EmbeddedData.ReadInt32(129292), Nothing, ErrorNotificationHolder.ErrorNotification)
                                Return EmbeddedData.ReadInt32(129296) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(129300) <> 0
                        End If
                        cond = SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102237), EmbeddedData.ReadInt32(129304) <> 0) = EmbeddedData.ReadInt32(129308)
                        If cond Then
                            flag = (If(RecordImporter.ImportRecords3(o, notes, message, table, detail), 1, 0) = EmbeddedData.ReadInt32(129312))
                            If flag Then
                                CommandKind.WriteLog(NickelHolder.Concat(ResourceStrings2.GetString2(106493), o.Subject), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), NickelHolder.Concat(ResourceStrings2.GetString2(106831), InstanceHolder02.ToText(o.Number)), CType(EmbeddedData.ReadInt32(129316), ToolTipIcon), EmbeddedData.ReadInt32(129320), Nothing, ErrorNotificationHolder.ErrorNotification)
                                Return EmbeddedData.ReadInt32(129324) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(129328) <> 0
                        End If
                        cond = SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102272), EmbeddedData.ReadInt32(129332) <> 0) = EmbeddedData.ReadInt32(129336)
                        If cond Then
                            flag = TrySendNotification(o, SharedHolder021.ToDate(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(129340)), ResourceStrings2.GetString2(88375))))
                            If flag Then
                                recordUpdated = EmbeddedData.ReadInt32(129344) <> 0
                                Return EmbeddedData.ReadInt32(129348) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(129352) <> 0
                        End If
                        cond = SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102347), EmbeddedData.ReadInt32(129356) <> 0) = EmbeddedData.ReadInt32(129360)
                        If cond Then
                            flag = (If(RecordImporter.ImportTable(o, notes, message, table, detail), 1, 0) = EmbeddedData.ReadInt32(129364))
                            If flag Then
                                CommandKind.WriteLog(NickelHolder.Concat(ResourceStrings2.GetString2(106493), o.Subject), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), NickelHolder.Concat(ResourceStrings2.GetString2(106900), InstanceHolder02.ToText(o.Number)), CType(EmbeddedData.ReadInt32(129368), ToolTipIcon), EmbeddedData.ReadInt32(129372), Nothing, ErrorNotificationHolder.ErrorNotification)
                                Return EmbeddedData.ReadInt32(129376) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(129380) <> 0
                        End If
                        If SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(106969), EmbeddedData.ReadInt32(129384) <> 0) = EmbeddedData.ReadInt32(129388) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102445), EmbeddedData.ReadInt32(129392) <> 0) = EmbeddedData.ReadInt32(129396) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102500), EmbeddedData.ReadInt32(129400) <> 0) = EmbeddedData.ReadInt32(129404) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102579), EmbeddedData.ReadInt32(129408) <> 0) = EmbeddedData.ReadInt32(129412) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102646), EmbeddedData.ReadInt32(129416) <> 0) = EmbeddedData.ReadInt32(129420) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102719), EmbeddedData.ReadInt32(129424) <> 0) = EmbeddedData.ReadInt32(129428) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102802), EmbeddedData.ReadInt32(129432) <> 0) = EmbeddedData.ReadInt32(129436) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102853), EmbeddedData.ReadInt32(129440) <> 0) = EmbeddedData.ReadInt32(129444) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102802), EmbeddedData.ReadInt32(129448) <> 0) = EmbeddedData.ReadInt32(129452) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102910), EmbeddedData.ReadInt32(129456) <> 0) = EmbeddedData.ReadInt32(129460) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(102977), EmbeddedData.ReadInt32(129464) <> 0) = EmbeddedData.ReadInt32(129468) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(103012), EmbeddedData.ReadInt32(129472) <> 0) = EmbeddedData.ReadInt32(129476) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(103059), EmbeddedData.ReadInt32(129480) <> 0) = EmbeddedData.ReadInt32(129484) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(103112), EmbeddedData.ReadInt32(129488) <> 0) = EmbeddedData.ReadInt32(129492) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(103177), EmbeddedData.ReadInt32(129496) <> 0) = EmbeddedData.ReadInt32(129500) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(103220), EmbeddedData.ReadInt32(129504) <> 0) = EmbeddedData.ReadInt32(129508) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(103269), EmbeddedData.ReadInt32(129512) <> 0) = EmbeddedData.ReadInt32(129516) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(103344), EmbeddedData.ReadInt32(129520) <> 0) = EmbeddedData.ReadInt32(129524) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(103405), EmbeddedData.ReadInt32(129528) <> 0) = EmbeddedData.ReadInt32(129532) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(103462), EmbeddedData.ReadInt32(129536) <> 0) = EmbeddedData.ReadInt32(129540) Then
                            groupFlag = EmbeddedData.ReadInt32(129548)
                        Else
                            groupFlag = EmbeddedData.ReadInt32(129544)
                        End If
                        cond = (groupFlag And &HFF) <> 0
                        If cond Then
                            flag = TrySendNotification(o, SharedHolder021.ToDate(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(129552)), ResourceStrings2.GetString2(88375))))
                            If flag Then
                                recordUpdated = EmbeddedData.ReadInt32(129556) <> 0
                                Return EmbeddedData.ReadInt32(129560) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(129564) <> 0
                        End If
                        If SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(103523), EmbeddedData.ReadInt32(129568) <> 0) = EmbeddedData.ReadInt32(129572) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(103659), EmbeddedData.ReadInt32(129576) <> 0) = EmbeddedData.ReadInt32(129580) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(103770), EmbeddedData.ReadInt32(129584) <> 0) = EmbeddedData.ReadInt32(129588) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(103869), EmbeddedData.ReadInt32(129592) <> 0) = EmbeddedData.ReadInt32(129596) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(103920), EmbeddedData.ReadInt32(129600) <> 0) = EmbeddedData.ReadInt32(129604) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104047), EmbeddedData.ReadInt32(129608) <> 0) = EmbeddedData.ReadInt32(129612) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104104), EmbeddedData.ReadInt32(129616) <> 0) = EmbeddedData.ReadInt32(129620) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104149), EmbeddedData.ReadInt32(129624) <> 0) = EmbeddedData.ReadInt32(129628) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104188), EmbeddedData.ReadInt32(129632) <> 0) = EmbeddedData.ReadInt32(129636) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104223), EmbeddedData.ReadInt32(129640) <> 0) = EmbeddedData.ReadInt32(129644) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104298), EmbeddedData.ReadInt32(129648) <> 0) = EmbeddedData.ReadInt32(129652) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104357), EmbeddedData.ReadInt32(129656) <> 0) = EmbeddedData.ReadInt32(129660) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104410), EmbeddedData.ReadInt32(129664) <> 0) = EmbeddedData.ReadInt32(129668) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104469), EmbeddedData.ReadInt32(129672) <> 0) = EmbeddedData.ReadInt32(129676) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104516), EmbeddedData.ReadInt32(129680) <> 0) = EmbeddedData.ReadInt32(129684) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104595), EmbeddedData.ReadInt32(129688) <> 0) = EmbeddedData.ReadInt32(129692) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104612), EmbeddedData.ReadInt32(129696) <> 0) = EmbeddedData.ReadInt32(129700) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104671), EmbeddedData.ReadInt32(129704) <> 0) = EmbeddedData.ReadInt32(129708) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104736), EmbeddedData.ReadInt32(129712) <> 0) = EmbeddedData.ReadInt32(129716) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104793), EmbeddedData.ReadInt32(129720) <> 0) = EmbeddedData.ReadInt32(129724) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104840), EmbeddedData.ReadInt32(129728) <> 0) = EmbeddedData.ReadInt32(129732) Then
                            groupFlag = EmbeddedData.ReadInt32(129740)
                        Else
                            groupFlag = EmbeddedData.ReadInt32(129736)
                        End If
                        cond = (groupFlag And &HFF) <> 0
                        If cond Then
                            commands(EmbeddedData.ReadInt32(129744)) = NickelHolder.Concat(ResourceStrings2.GetString2(107034), InstanceHolder02.ToText(o.Number))
                            affected = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(129748), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(129752), "", Nothing, ResourceStrings2.GetString2(15073), commands)
                            cond = affected < EmbeddedData.ReadInt32(129756)
                            If cond Then
                                CommandKind.WriteLog(NickelHolder.Concat(ResourceStrings2.GetString2(106493), o.Subject), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), ResourceStrings2.GetString2(107172), CType(EmbeddedData.ReadInt32(129760), ToolTipIcon), EmbeddedData.ReadInt32(129764), Nothing, ErrorNotificationHolder.ErrorNotification)
                                Return EmbeddedData.ReadInt32(129768) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(129772) <> 0
                        End If
                        If SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104879), EmbeddedData.ReadInt32(129776) <> 0) = EmbeddedData.ReadInt32(129780) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(103869), EmbeddedData.ReadInt32(129784) <> 0) = EmbeddedData.ReadInt32(129788) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104914), EmbeddedData.ReadInt32(129792) <> 0) = EmbeddedData.ReadInt32(129796) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(104961), EmbeddedData.ReadInt32(129800) <> 0) = EmbeddedData.ReadInt32(129804) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(105028), EmbeddedData.ReadInt32(129808) <> 0) = EmbeddedData.ReadInt32(129812) Then
                            groupFlag = EmbeddedData.ReadInt32(129820)
                        Else
                            groupFlag = EmbeddedData.ReadInt32(129816)
                        End If
                        cond = (groupFlag And &HFF) <> 0
                        If cond Then
                            flag = SharedHolder83.AreEqual(o.IssuedOn, SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(129824)), ResourceStrings2.GetString2(88375)), EmbeddedData.ReadInt32(129828) <> 0)
                            If flag Then
                                WagonHolder.SetBalloonTipIcon(NotifierContext.TrayIcon, CType(EmbeddedData.ReadInt32(129832), ToolTipIcon))
                                ProtectedInstanceHolder031.SetTitle(NotifierContext.TrayIcon, TextFormatter.Concat(e, ResourceStrings2.GetString2(272940), o.Subject))
                                subjectText = o.Subject
                                If SharedHolder048.CompareText(subjectText, ResourceStrings2.GetString2(104879), EmbeddedData.ReadInt32(129836) <> 0) = EmbeddedData.ReadInt32(129840) Then
                                    TextSetter.SetText(NotifierContext.TrayIcon, NickelHolder.Concat(InstanceHolder02.ToText(o.Revision), ResourceStrings2.GetString2(107209)))
                                ElseIf SharedHolder048.CompareText(subjectText, ResourceStrings2.GetString2(103869), EmbeddedData.ReadInt32(129844) <> 0) = EmbeddedData.ReadInt32(129848) Then
                                    TextSetter.SetText(NotifierContext.TrayIcon, NickelHolder.Concat(InstanceHolder02.ToText(o.Revision), ResourceStrings2.GetString2(107268)))
                                ElseIf SharedHolder048.CompareText(subjectText, ResourceStrings2.GetString2(104961), EmbeddedData.ReadInt32(129852) <> 0) = EmbeddedData.ReadInt32(129856) Then
                                    TextSetter.SetText(NotifierContext.TrayIcon, ResourceStrings2.GetString2(107331))
                                ElseIf SharedHolder048.CompareText(subjectText, ResourceStrings2.GetString2(105028), EmbeddedData.ReadInt32(129860) <> 0) = EmbeddedData.ReadInt32(129864) Then
                                    TextSetter.SetText(NotifierContext.TrayIcon, NickelHolder.Concat(InstanceHolder02.ToText(o.Revision), ResourceStrings2.GetString2(107268)))
                                End If
                                cond = (If(SharedHolder048.CompareText(TextGetter.GetText(NotifierContext.TrayIcon), "", EmbeddedData.ReadInt32(129868) <> 0) = EmbeddedData.ReadInt32(129872), 1, 0) = EmbeddedData.ReadInt32(129876))
                                If cond Then RibbonHost.Show(NotifierContext.TrayIcon, EmbeddedData.ReadInt32(129880))
                            End If
                            commands(EmbeddedData.ReadInt32(129884)) = NickelHolder.Concat(ResourceStrings2.GetString2(107034), InstanceHolder02.ToText(o.Number))
                            affected = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(129888), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(129892), "", Nothing, ResourceStrings2.GetString2(15073), commands)
                            cond = affected < EmbeddedData.ReadInt32(129896)
                            If cond Then
                                CommandKind.WriteLog(NickelHolder.Concat(ResourceStrings2.GetString2(106493), o.Subject), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), ResourceStrings2.GetString2(107172), CType(EmbeddedData.ReadInt32(129900), ToolTipIcon), EmbeddedData.ReadInt32(129904), Nothing, ErrorNotificationHolder.ErrorNotification)
                                Return EmbeddedData.ReadInt32(129908) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(129912) <> 0
                        End If
                        cond = SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(105059), EmbeddedData.ReadInt32(129916) <> 0) = EmbeddedData.ReadInt32(129920)
                        If cond Then
                            flag = (If(RecordImporter.ExecuteStatusUpdate(o, notes, message, table, detail), 1, 0) = EmbeddedData.ReadInt32(129924))
                            If flag Then
                                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), NickelHolder.Concat(ResourceStrings2.GetString2(107406), InstanceHolder02.ToText(o.Number)), CType(EmbeddedData.ReadInt32(129928), ToolTipIcon), EmbeddedData.ReadInt32(129932), Nothing, ErrorNotificationHolder.ErrorNotification)
                                Return EmbeddedData.ReadInt32(129936) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(129940) <> 0
                        End If
                        cond = SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(105104), EmbeddedData.ReadInt32(129944) <> 0) = EmbeddedData.ReadInt32(129948)
                        If cond Then
                            flag = (If(RecordImporter.ImportRows3(o, notes, message, table, detail), 1, 0) = EmbeddedData.ReadInt32(129952))
                            If flag Then
                                CommandKind.WriteLog(NickelHolder.Concat(ResourceStrings2.GetString2(106493), o.Subject), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), NickelHolder.Concat(ResourceStrings2.GetString2(107489), InstanceHolder02.ToText(o.Number)), CType(EmbeddedData.ReadInt32(129956), ToolTipIcon), EmbeddedData.ReadInt32(129960), Nothing, ErrorNotificationHolder.ErrorNotification)
                                Return EmbeddedData.ReadInt32(129964) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(129968) <> 0
                        End If
                        cond = SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(105145), EmbeddedData.ReadInt32(129972) <> 0) = EmbeddedData.ReadInt32(129976)
                        If cond Then
                            flag = (If(RecordImporter.ExecuteWithLogging(o, notes, message, table, detail), 1, 0) = EmbeddedData.ReadInt32(129980))
                            If flag Then
                                CommandKind.WriteLog(NickelHolder.Concat(ResourceStrings2.GetString2(106493), o.Subject), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), NickelHolder.Concat(ResourceStrings2.GetString2(107566), InstanceHolder02.ToText(o.Number)), CType(EmbeddedData.ReadInt32(129984), ToolTipIcon), EmbeddedData.ReadInt32(129988), Nothing, ErrorNotificationHolder.ErrorNotification)
                                Return EmbeddedData.ReadInt32(129992) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(129996) <> 0
                        End If
                        cond = SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(105240), EmbeddedData.ReadInt32(130000) <> 0) = EmbeddedData.ReadInt32(130004)
                        If cond Then
                            historyTable = AppStartup.QueryTable(NickelHolder.Concat(ResourceStrings2.GetString2(107627), InstanceHolder02.ToText(o.Revision)), CType(EmbeddedData.ReadInt32(130008), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(130012))
                            cond = PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(historyTable)) = EmbeddedData.ReadInt32(130016)
                            If cond Then
                                flag = DateDiffCalculator.Calculate(CType(EmbeddedData.ReadInt32(130020), DateInterval), SharedHolder021.ToDate(PrintSettings.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(historyTable), EmbeddedData.ReadInt32(130024)), EmbeddedData.ReadInt32(130028))), o.IssuedOn, CType(EmbeddedData.ReadInt32(130032), FirstDayOfWeek), CType(EmbeddedData.ReadInt32(130036), FirstWeekOfYear)) > EmbeddedData.ReadInt32(130040)
                                If flag Then
                                    commands(EmbeddedData.ReadInt32(130044)) = SharedHolder432.Concat(ResourceStrings2.GetString2(107803), CommandKind.FormatDate(o.IssuedOn, ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(107896), InstanceHolder02.ToText(o.Revision))
                                Else
                                    commands(EmbeddedData.ReadInt32(130048)) = NickelHolder.Concat(ResourceStrings2.GetString2(107927), InstanceHolder02.ToText(o.Revision))
                                End If
                            End If
                            commands(EmbeddedData.ReadInt32(130052)) = NickelHolder.Concat(ResourceStrings2.GetString2(107034), InstanceHolder02.ToText(o.Number))
                            affected = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(130056), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(130060), "", Nothing, ResourceStrings2.GetString2(15073), commands)
                            cond = affected < EmbeddedData.ReadInt32(130064)
                            If cond Then
                                CommandKind.WriteLog(ResourceStrings2.GetString2(108054), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), ResourceStrings2.GetString2(108119), CType(EmbeddedData.ReadInt32(130068), ToolTipIcon), EmbeddedData.ReadInt32(130072), Nothing, ErrorNotificationHolder.ErrorNotification)
                                Return EmbeddedData.ReadInt32(130076) <> 0
                            End If
                            recordUpdated = EmbeddedData.ReadInt32(130080) <> 0
                            Return EmbeddedData.ReadInt32(130084) <> 0
                        End If
                        cond = SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(105291), EmbeddedData.ReadInt32(130088) <> 0) = EmbeddedData.ReadInt32(130092)
                        If cond Then
                            commands(EmbeddedData.ReadInt32(130096)) = NickelHolder.Concat(ResourceStrings2.GetString2(107034), InstanceHolder02.ToText(o.Number))
                            affected = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(130100), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(130104), "", Nothing, ResourceStrings2.GetString2(15073), commands)
                            cond = affected < EmbeddedData.ReadInt32(130108)
                            If cond Then
                                CommandKind.WriteLog(ResourceStrings2.GetString2(108156), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), ResourceStrings2.GetString2(108221), CType(EmbeddedData.ReadInt32(130112), ToolTipIcon), EmbeddedData.ReadInt32(130116), Nothing, ErrorNotificationHolder.ErrorNotification)
                                Return EmbeddedData.ReadInt32(130120) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(130124) <> 0
                        End If
                        cond = SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(105330), EmbeddedData.ReadInt32(130128) <> 0) = EmbeddedData.ReadInt32(130132)
                        If cond Then
                            commands(EmbeddedData.ReadInt32(130136)) = NickelHolder.Concat(ResourceStrings2.GetString2(107034), InstanceHolder02.ToText(o.Number))
                            cond = SharedHolder83.AreEqual(o.IssuedOn, SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(130140)), ResourceStrings2.GetString2(88375)), EmbeddedData.ReadInt32(130144) <> 0)
                            If cond Then commands(EmbeddedData.ReadInt32(130148)) = NickelHolder.Concat(ResourceStrings2.GetString2(108260), InstanceHolder02.ToText(o.Revision))
                            affected = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(130152), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(130156), "", Nothing, ResourceStrings2.GetString2(15073), commands)
                            cond = affected < EmbeddedData.ReadInt32(130160)
                            If cond Then
                                CommandKind.WriteLog(ResourceStrings2.GetString2(108390), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), ResourceStrings2.GetString2(108455), CType(EmbeddedData.ReadInt32(130164), ToolTipIcon), EmbeddedData.ReadInt32(130168), Nothing, ErrorNotificationHolder.ErrorNotification)
                                Return EmbeddedData.ReadInt32(130172) <> 0
                            End If
                            recordUpdated = EmbeddedData.ReadInt32(130176) <> 0
                            Return EmbeddedData.ReadInt32(130180) <> 0
                        End If
                        If SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(108492), EmbeddedData.ReadInt32(130184) <> 0) = EmbeddedData.ReadInt32(130188) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(108527), EmbeddedData.ReadInt32(130192) <> 0) = EmbeddedData.ReadInt32(130196) Then
                            groupFlag = EmbeddedData.ReadInt32(130204)
                        Else
                            groupFlag = EmbeddedData.ReadInt32(130200)
                        End If
                        cond = (groupFlag And &HFF) <> 0
                        If cond Then
                            commands(EmbeddedData.ReadInt32(130208)) = NickelHolder.Concat(ResourceStrings2.GetString2(107034), InstanceHolder02.ToText(o.Number))
                            cond = SharedHolder83.AreEqual(o.IssuedOn, SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(130212)), ResourceStrings2.GetString2(88375)), EmbeddedData.ReadInt32(130216) <> 0)
                            If cond Then commands(EmbeddedData.ReadInt32(130220)) = NickelHolder.Concat(ResourceStrings2.GetString2(108260), InstanceHolder02.ToText(o.Revision))
                            affected = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(130224), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(130228), "", Nothing, ResourceStrings2.GetString2(15073), commands)
                            cond = affected < EmbeddedData.ReadInt32(130232)
                            If cond Then
                                CommandKind.WriteLog(ResourceStrings2.GetString2(108564), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), ResourceStrings2.GetString2(108455), CType(EmbeddedData.ReadInt32(130236), ToolTipIcon), EmbeddedData.ReadInt32(130240), Nothing, ErrorNotificationHolder.ErrorNotification)
                                Return EmbeddedData.ReadInt32(130244) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(130248) <> 0
                        End If
                        cond = SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(105466), EmbeddedData.ReadInt32(130252) <> 0) = EmbeddedData.ReadInt32(130256)
                        If cond Then
                            commands(EmbeddedData.ReadInt32(130260)) = SharedHolder432.Concat(ResourceStrings2.GetString2(108629), notes, ResourceStrings2.GetString2(108742), InstanceHolder02.ToText(o.Number))
                            cond = SharedHolder83.AreEqual(o.IssuedOn, SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(130264)), ResourceStrings2.GetString2(88375)), EmbeddedData.ReadInt32(130268) <> 0)
                            If cond Then commands(EmbeddedData.ReadInt32(130272)) = NickelHolder.Concat(ResourceStrings2.GetString2(108260), InstanceHolder02.ToText(o.Revision))
                            affected = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(130276), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(130280), "", Nothing, ResourceStrings2.GetString2(15073), commands)
                            cond = affected < EmbeddedData.ReadInt32(130284)
                            If cond Then
                                CommandKind.WriteLog(ResourceStrings2.GetString2(108765), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), ResourceStrings2.GetString2(108455), CType(EmbeddedData.ReadInt32(130288), ToolTipIcon), EmbeddedData.ReadInt32(130292), Nothing, ErrorNotificationHolder.ErrorNotification)
                                Return EmbeddedData.ReadInt32(130296) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(130300) <> 0
                        End If
                        If SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(105513), EmbeddedData.ReadInt32(130304) <> 0) = EmbeddedData.ReadInt32(130308) OrElse
                           SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(105544), EmbeddedData.ReadInt32(130312) <> 0) = EmbeddedData.ReadInt32(130316) Then
                            groupFlag = EmbeddedData.ReadInt32(130324)
                        Else
                            groupFlag = EmbeddedData.ReadInt32(130320)
                        End If
                        cond = (groupFlag And &HFF) <> 0
                        If cond Then
                            commands(EmbeddedData.ReadInt32(130328)) = SharedHolder432.Concat(ResourceStrings2.GetString2(108629), notes, ResourceStrings2.GetString2(108742), InstanceHolder02.ToText(o.Number))
                            cond = SharedHolder83.AreEqual(o.IssuedOn, SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(130332)), ResourceStrings2.GetString2(88375)), EmbeddedData.ReadInt32(130336) <> 0)
                            If cond Then commands(EmbeddedData.ReadInt32(130340)) = NickelHolder.Concat(ResourceStrings2.GetString2(108260), InstanceHolder02.ToText(o.Revision))
                            affected = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(130344), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(130348), "", Nothing, ResourceStrings2.GetString2(15073), commands)
                            cond = affected < EmbeddedData.ReadInt32(130352)
                            If cond Then
                                CommandKind.WriteLog(ResourceStrings2.GetString2(108830), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), ResourceStrings2.GetString2(108455), CType(EmbeddedData.ReadInt32(130356), ToolTipIcon), EmbeddedData.ReadInt32(130360), Nothing, ErrorNotificationHolder.ErrorNotification)
                                Return EmbeddedData.ReadInt32(130364) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(130368) <> 0
                        End If
                        cond = SharedHolder048.CompareText(subject, ResourceStrings2.GetString2(105589), EmbeddedData.ReadInt32(130372) <> 0) = EmbeddedData.ReadInt32(130376)
                        If cond Then
                            commands(EmbeddedData.ReadInt32(130380)) = SharedHolder432.Concat(ResourceStrings2.GetString2(108629), FieldReader.Substring(notes, EmbeddedData.ReadInt32(130384), EmbeddedData.ReadInt32(130388)), ResourceStrings2.GetString2(108742), InstanceHolder02.ToText(o.Number))
                            cond = SharedHolder83.AreEqual(o.IssuedOn, SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(130392)), ResourceStrings2.GetString2(88375)), EmbeddedData.ReadInt32(130396) <> 0)
                            If cond Then commands(EmbeddedData.ReadInt32(130400)) = NickelHolder.Concat(ResourceStrings2.GetString2(108260), InstanceHolder02.ToText(o.Revision))
                            affected = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(130404), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(130408), "", Nothing, ResourceStrings2.GetString2(15073), commands)
                            cond = affected < EmbeddedData.ReadInt32(130412)
                            If cond Then
                                CommandKind.WriteLog(ResourceStrings2.GetString2(108895), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                                PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), ResourceStrings2.GetString2(108455), CType(EmbeddedData.ReadInt32(130416), ToolTipIcon), EmbeddedData.ReadInt32(130420), Nothing, ErrorNotificationHolder.ErrorNotification)
                                Return EmbeddedData.ReadInt32(130424) <> 0
                            End If
                            Return EmbeddedData.ReadInt32(130428) <> 0
                        End If
                        CommandKind.WriteLog(TextFormatter.Concat(ResourceStrings2.GetString2(108960), o.Subject, ResourceStrings2.GetString2(109047)), NickelHolder.Concat(ResourceStrings2.GetString2(106057), notes), ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, commands, ErrorHolder.Error)
                        PageScraper.ShowBalloonTip(ResourceStrings2.GetString2(106070), TextFormatter.Concat(ResourceStrings2.GetString2(109052), o.Subject, ResourceStrings2.GetString2(109103)), CType(EmbeddedData.ReadInt32(130432), ToolTipIcon), EmbeddedData.ReadInt32(130436), Nothing, ErrorNotificationHolder.ErrorNotification)
                        commands(EmbeddedData.ReadInt32(130440)) = TextFormatter.Concat(ResourceStrings2.GetString2(109052), o.Subject, ResourceStrings2.GetString2(109103))
                        cond = PhotoHolder046.Check()
                        If cond Then InstanceHolder12.Invoke()
                    End If
                End If
            End If
        Catch ex As Exception
            result = EmbeddedData.ReadInt32(130444) <> 0
        End Try
        Return result
    End Function
End Class
