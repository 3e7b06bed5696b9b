Imports DevExpress.XtraEditors
Imports HtmlAgilityPack
Imports System.IO
Imports DevExpress.XtraRichEdit.API.Native
Partial Public NotInheritable Class PageScraper
    Public Shared Function ImportDocument(ByVal page As String, Optional form As ImportForm2 = Nothing) As Boolean
        Dim yibfno As Integer
        Try
            If TypeHolder69.Find(page, ResourceStrings2.GetString2(789117)) > EmbeddedData.ReadInt32(205804) Then
                Return EmbeddedData.ReadInt32(205808) <> 0
            End If
            If QuartzHolder.IsMissing(form) Then
                Sable.Write(ResourceStrings2.GetString2(789579))
            Else
                form.AppendNote(ResourceStrings2.GetString2(789579))
            End If
            Dim sdoc = ImageHost.Create()
            StripHost.Load(sdoc, page)
            Dim emirTalimat = ParseRecords(page, form)
            If If(QuartzHolder.IsMissing(emirTalimat), 1, 0) = EmbeddedData.ReadInt32(205812) Then
                If SingletonHolder05.Count(emirTalimat) > EmbeddedData.ReadInt32(205816) Then
                    Sable.Write(NickelHolder.Concat(ResourceStrings2.GetString2(789672), InstanceHolder02.ToText(SingletonHolder05.Count(emirTalimat))))
                    Dim ft As ImportRow
                    If yibfno = EmbeddedData.ReadInt32(205820) Then
                        ft = ListItemAccessor.GetItem(emirTalimat, EmbeddedData.ReadInt32(205824))
                        yibfno = ft.YibfNumber
                    End If
                    Dim p() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(205828))
                    Dim sorgu = ResourceStrings2.GetString2(789707)
                    ft = ListItemAccessor.GetItem(emirTalimat, EmbeddedData.ReadInt32(205832))
                    Dim dtAmir = AppStartup.QueryTable(NickelHolder.Concat(sorgu, InstanceHolder02.ToText(ft.YibfNumber)), CType(EmbeddedData.ReadInt32(205836), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(205840))
                    Dim hedef As Single
                    If If(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(dtAmir), EmbeddedData.ReadInt32(205844)), ResourceStrings2.GetString2(79574)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(205848) Then
                        hedef = SingletonHolder09.ToSingle(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(dtAmir), EmbeddedData.ReadInt32(205852)), ResourceStrings2.GetString2(79574)))
                    Else
                        MessageBoxHelper.ShowMessage(TextFormatter.Combine(ResourceStrings2.GetString2(789834), InstanceHolder02.ToText(yibfno), ResourceStrings2.GetString2(789851)), CType(EmbeddedData.ReadInt32(205856), MsgBoxStyle), SessionSettings.Value)
                        Return False
                    End If
                    Dim tamamlanan = SingletonHolder09.ToSingle(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(dtAmir), EmbeddedData.ReadInt32(205860)), ResourceStrings2.GetString2(80177)))
                    Dim yuzde As Single = tamamlanan / hedef
                    Dim i As Integer
                    Dim seviye1, seviye2, seviye3, seviye4, seviye5, seviye6 As Single
                    For Each kayir In emirTalimat
                        seviye1 = 0 : seviye2 = 0 : seviye3 = 0 : seviye4 = 0 : seviye5 = 0 : seviye6 = 0
                        i += EmbeddedData.ReadInt32(205864)
                        If yuzde = EmbeddedData.ReadSingle(205868) Then
                            Dim seviye As Single = kayir.Seviyeonay
                            If If(seviye >= EmbeddedData.ReadSingle(205872) AndAlso seviye <= EmbeddedData.ReadSingle(205876), EmbeddedData.ReadInt32(205884), EmbeddedData.ReadInt32(205880)) <> 0 Then
                                seviye1 = kayir.Seviyeonay
                            ElseIf If(seviye >= EmbeddedData.ReadSingle(205888) AndAlso seviye <= EmbeddedData.ReadSingle(205892), EmbeddedData.ReadInt32(205900), EmbeddedData.ReadInt32(205896)) <> 0 Then
                                seviye1 = EmbeddedData.ReadSingle(205904)
                                seviye2 = kayir.Seviyeonay - EmbeddedData.ReadSingle(205908)
                            ElseIf If(seviye >= EmbeddedData.ReadSingle(205912) AndAlso seviye <= EmbeddedData.ReadSingle(205916), EmbeddedData.ReadInt32(205924), EmbeddedData.ReadInt32(205920)) <> 0 Then
                                seviye1 = EmbeddedData.ReadSingle(205928)
                                seviye2 = EmbeddedData.ReadSingle(205932)
                                seviye3 = kayir.Seviyeonay - EmbeddedData.ReadSingle(205936)
                            ElseIf If(seviye >= EmbeddedData.ReadSingle(205940) AndAlso seviye <= EmbeddedData.ReadSingle(205944), EmbeddedData.ReadInt32(205952), EmbeddedData.ReadInt32(205948)) <> 0 Then
                                seviye1 = EmbeddedData.ReadSingle(205956)
                                seviye2 = EmbeddedData.ReadSingle(205960)
                                seviye3 = EmbeddedData.ReadSingle(205964)
                                seviye4 = kayir.Seviyeonay - EmbeddedData.ReadSingle(205968) * yuzde - EmbeddedData.ReadSingle(205972)
                            ElseIf If(seviye >= EmbeddedData.ReadSingle(205976) AndAlso seviye <= EmbeddedData.ReadSingle(205980), EmbeddedData.ReadInt32(205988), EmbeddedData.ReadInt32(205984)) <> 0 Then
                                seviye1 = EmbeddedData.ReadSingle(205992)
                                seviye2 = EmbeddedData.ReadSingle(205996)
                                seviye3 = EmbeddedData.ReadSingle(206000)
                                seviye4 = EmbeddedData.ReadSingle(206004)
                                seviye5 = kayir.Seviyeonay - EmbeddedData.ReadSingle(206008) * yuzde - EmbeddedData.ReadSingle(206012)
                            ElseIf If(seviye >= EmbeddedData.ReadSingle(206016) AndAlso seviye <= EmbeddedData.ReadSingle(206020), EmbeddedData.ReadInt32(206028), EmbeddedData.ReadInt32(206024)) <> 0 Then
                                seviye1 = EmbeddedData.ReadSingle(206032)
                                seviye2 = EmbeddedData.ReadSingle(206036)
                                seviye3 = EmbeddedData.ReadSingle(206040)
                                seviye4 = EmbeddedData.ReadSingle(206044)
                                seviye5 = EmbeddedData.ReadSingle(206048)
                                seviye6 = kayir.Seviyeonay - EmbeddedData.ReadSingle(206052) * yuzde - EmbeddedData.ReadSingle(206056)
                            End If
                        End If
                        Dim parca() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(206060))
                        parca(EmbeddedData.ReadInt32(206064)) = ResourceStrings2.GetString2(789918)
                        parca(EmbeddedData.ReadInt32(206068)) = InstanceHolder02.ToText(kayir.YibfNumber)
                        parca(EmbeddedData.ReadInt32(206072)) = ResourceStrings2.GetString2(790033)
                        parca(EmbeddedData.ReadInt32(206076)) = InstanceHolder02.ToText(kayir.No)
                        parca(EmbeddedData.ReadInt32(206080)) = ResourceStrings2.GetString2(790050)
                        parca(EmbeddedData.ReadInt32(206084)) = CommandKind.FormatDate(kayir.Tarih, ResourceStrings2.GetString2(19945))
                        parca(EmbeddedData.ReadInt32(206088)) = ResourceStrings2.GetString2(62809)
                        parca(EmbeddedData.ReadInt32(206092)) = InstanceHolder02.ToText(kayir.No)
                        parca(EmbeddedData.ReadInt32(206096)) = ResourceStrings2.GetString2(36914)
                        parca(EmbeddedData.ReadInt32(206100)) = InstanceHolder02.ToText(kayir.YibfNumber)
                        parca(EmbeddedData.ReadInt32(206104)) = ResourceStrings2.GetString2(42852)
                        parca(EmbeddedData.ReadInt32(206108)) = kayir.Tip
                        parca(EmbeddedData.ReadInt32(206112)) = ResourceStrings2.GetString2(40244)
                        parca(EmbeddedData.ReadInt32(206116)) = kayir.Durum
                        parca(EmbeddedData.ReadInt32(206120)) = ResourceStrings2.GetString2(62809)
                        parca(EmbeddedData.ReadInt32(206124)) = TypeHolder78.Replace(SlotHolder086.ToText(kayir.Seviyeonay), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                        parca(EmbeddedData.ReadInt32(206128)) = ResourceStrings2.GetString2(42852)
                        parca(EmbeddedData.ReadInt32(206132)) = kayir.ParamYDS
                        parca(EmbeddedData.ReadInt32(206136)) = ResourceStrings2.GetString2(62809)
                        parca(EmbeddedData.ReadInt32(206140)) = TypeHolder78.Replace(SlotHolder086.ToText(seviye1), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                        parca(EmbeddedData.ReadInt32(206144)) = ResourceStrings2.GetString2(36914)
                        parca(EmbeddedData.ReadInt32(206148)) = TypeHolder78.Replace(SlotHolder086.ToText(seviye2), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                        parca(EmbeddedData.ReadInt32(206152)) = ResourceStrings2.GetString2(36914)
                        parca(EmbeddedData.ReadInt32(206156)) = TypeHolder78.Replace(SlotHolder086.ToText(seviye3), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                        parca(EmbeddedData.ReadInt32(206160)) = ResourceStrings2.GetString2(36914)
                        parca(EmbeddedData.ReadInt32(206164)) = TypeHolder78.Replace(SlotHolder086.ToText(seviye4), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                        parca(EmbeddedData.ReadInt32(206168)) = ResourceStrings2.GetString2(36914)
                        parca(EmbeddedData.ReadInt32(206172)) = TypeHolder78.Replace(SlotHolder086.ToText(seviye5), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                        parca(EmbeddedData.ReadInt32(206176)) = ResourceStrings2.GetString2(36914)
                        parca(EmbeddedData.ReadInt32(206180)) = TypeHolder78.Replace(SlotHolder086.ToText(seviye6), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                        parca(EmbeddedData.ReadInt32(206184)) = ResourceStrings2.GetString2(790388)
                        parca(EmbeddedData.ReadInt32(206188)) = CommandKind.FormatDate(kayir.Tarih, ResourceStrings2.GetString2(19945))
                        parca(EmbeddedData.ReadInt32(206192)) = ResourceStrings2.GetString2(790505)
                        parca(EmbeddedData.ReadInt32(206196)) = kayir.Tip
                        parca(EmbeddedData.ReadInt32(206200)) = ResourceStrings2.GetString2(764806)
                        parca(EmbeddedData.ReadInt32(206204)) = kayir.Durum
                        parca(EmbeddedData.ReadInt32(206208)) = ResourceStrings2.GetString2(790520)
                        parca(EmbeddedData.ReadInt32(206212)) = TypeHolder78.Replace(SlotHolder086.ToText(kayir.Seviyeonay), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                        parca(EmbeddedData.ReadInt32(206216)) = ResourceStrings2.GetString2(790555)
                        parca(EmbeddedData.ReadInt32(206220)) = kayir.ParamYDS
                        parca(EmbeddedData.ReadInt32(206224)) = ResourceStrings2.GetString2(107896)
                        parca(EmbeddedData.ReadInt32(206228)) = InstanceHolder02.ToText(kayir.YibfNumber)
                        parca(EmbeddedData.ReadInt32(206232)) = ResourceStrings2.GetString2(790582)
                        parca(EmbeddedData.ReadInt32(206236)) = InstanceHolder02.ToText(kayir.No)
                        parca(EmbeddedData.ReadInt32(206240)) = ResourceStrings2.GetString2(490544)
                        p(kayir.No) = Cobalt.Join(parca)
                    Next
                    Dim affected = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(206244), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(206248), "", Nothing, ResourceStrings2.GetString2(131790), p)
                    If affected < EmbeddedData.ReadInt32(206252) Then
                        CommandKind.LogFailure(ResourceStrings2.GetString2(790629), NickelHolder.Concat(ResourceStrings2.GetString2(790690), page), ExportContext.AuthCredentials.UserName, "", Nothing, ErrorHolder.Error)
                        ShowBalloonTip(ResourceStrings2.GetString2(790739), ResourceStrings2.GetString2(790780), CType(EmbeddedData.ReadInt32(206256), ToolTipIcon), EmbeddedData.ReadInt32(206260), Nothing, ErrorNotificationHolder.ErrorNotification)
                    Else
                        ft = ListItemAccessor.GetItem(emirTalimat, EmbeddedData.ReadInt32(206264))
                        Sable.Write(NickelHolder.Concat(InstanceHolder02.ToText(ft.YibfNumber), ResourceStrings2.GetString2(790903)))
                    End If
                End If
            End If
            Dim dt = AppStartup.QueryTable(NickelHolder.Concat(ResourceStrings2.GetString2(790976), InstanceHolder02.ToText(yibfno)), CType(EmbeddedData.ReadInt32(206268), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(206272))
            For j As Integer = EmbeddedData.ReadInt32(206276) To PhotoHolder117.Count(SharedInstanceHolder062.GetRows(dt)) - EmbeddedData.ReadInt32(206280) Step EmbeddedData.ReadInt32(206300)
                Try
                    Dim data = TypeHolder106.Trim(TypeHolder78.Replace(PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(dt), j), ResourceStrings2.GetString2(84762))), ResourceStrings2.GetString2(299818), ""))
                    Dim ayirac() As Char = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(206284))
                    ayirac(EmbeddedData.ReadInt32(206288)) = ChrW(EmbeddedData.ReadInt32(206292))
                    Dim ürünadı = TypeHolder78.Replace(InstanceHolder773.Split(data, ayirac)(EmbeddedData.ReadInt32(206296)), ResourceStrings2.GetString2(468560), "")
                    ResultNotifier.Notify(form, InstanceHolder02.ToText(yibfno), ürünadı)
                Catch ex As Exception
                End Try
            Next
            Return EmbeddedData.ReadInt32(206304) <> 0
        Catch ex As Exception
            If If(QuartzHolder.IsMissing(form), 1, 0) = EmbeddedData.ReadInt32(206308) Then
                form.AppendNote(NickelHolder.Concat(ResourceStrings2.GetString2(791174), InstanceHolder403.GetMessage(ex)))
            End If
            Return EmbeddedData.ReadInt32(206312) <> 0
        End Try
    End Function
End Class
