Partial Public NotInheritable Class RecordImporter
    Public Shared Function ImportRows(e As PageScraper.Report, raporismi As String, excelRange As String, RS As DataTable, _KontrolNo As String) As Boolean
        Dim StrErrors As String = ""
        Dim ReferansNo As String = ResourceStrings2.GetString2(758956)
        Dim Veri As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(190492))
        Dim separators As Char()
        Dim parts As String()
        Try
            If SharedHolder83.AreEqual(e.IssuedOn, SingletonHolder32.GetField(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(RS), EmbeddedData.ReadInt32(190496)), ResourceStrings2.GetString2(88375)), EmbeddedData.ReadInt32(190500) <> 0) Then
                ShowWarnings = EmbeddedData.ReadInt32(190504) <> 0
            Else
                ShowWarnings = EmbeddedData.ReadInt32(190508) <> 0
            End If

            If e.IsFinal Then
                If SlotHolder011.HasText(e.Notes, ResourceStrings2.GetString2(759025), CType(EmbeddedData.ReadInt32(190512), CompareMethod)) Then
                    Dim notes As String = TypeHolder78.ReplaceText(e.Notes, ResourceStrings2.GetString2(759076), ResourceStrings2.GetString2(19826))
                    separators = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(190516))
                    separators(EmbeddedData.ReadInt32(190520)) = ChrW(EmbeddedData.ReadInt32(190524))
                    Dim lines As String() = InstanceHolder773.SplitText(notes, separators)
                    For lineIndex As Integer = EmbeddedData.ReadInt32(190528) To InstanceHolder262.UpperBound(lines, EmbeddedData.ReadInt32(190532)) - EmbeddedData.ReadInt32(190536) Step EmbeddedData.ReadInt32(191432)
                        Dim line As String
                        Dim fieldName As String
                        Dim oldValue As String
                        Dim newValue As String
                        Dim columnName As String
                        Veri(EmbeddedData.ReadInt32(190540)) = ""
                        Veri(EmbeddedData.ReadInt32(190544)) = ""
                        Veri(EmbeddedData.ReadInt32(190548)) = ""
                        line = lines(lineIndex)
                        If CUInt((-If(CUInt(If(TypeHolder69.FindText(line, ResourceStrings2.GetString2(759107)) > EmbeddedData.ReadInt32(190552), 1, 0)) > CUInt(EmbeddedData.ReadInt32(190556) And &HFFFFFFFFL), 1, 0) And TypeHolder69.FindText(line, ResourceStrings2.GetString2(759134))) And &HFFFFFFFFL) > CUInt(EmbeddedData.ReadInt32(190560) And &HFFFFFFFFL) Then
                            fieldName = TypeHolder106.TrimText(StringSlicer.Slice(line, EmbeddedData.ReadInt32(190564), TypeHolder69.FindText(line, ResourceStrings2.GetString2(759107))))
                            oldValue = TypeHolder78.ReplaceText(TypeHolder78.ReplaceText(StringSlicer.Slice(line, TypeHolder69.FindText(line, ResourceStrings2.GetString2(759107)), TypeHolder69.FindText(line, ResourceStrings2.GetString2(759134)) - TypeHolder69.FindText(line, ResourceStrings2.GetString2(759107))), ResourceStrings2.GetString2(759107), ""), ResourceStrings2.GetString2(35428), "")
                            newValue = TypeHolder78.ReplaceText(TypeHolder78.ReplaceText(StringSlicer.Slice(line, TypeHolder69.FindText(line, ResourceStrings2.GetString2(759134)), ProtectedHolder97.TextLength(line) - TypeHolder69.FindText(line, ResourceStrings2.GetString2(759134))), ResourceStrings2.GetString2(759134), ""), ResourceStrings2.GetString2(35428), "")
                            columnName = ""
                            If If(SharedHolder048.CompareText(oldValue, newValue, EmbeddedData.ReadInt32(190568) <> 0) = EmbeddedData.ReadInt32(190572), 1, 0) = EmbeddedData.ReadInt32(190576) Then
                                Dim skipped As Integer
                                If SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759159), EmbeddedData.ReadInt32(190580) <> 0) = EmbeddedData.ReadInt32(190584) OrElse
                                    SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759184), EmbeddedData.ReadInt32(190588) <> 0) = EmbeddedData.ReadInt32(190592) OrElse
                                    SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759205), EmbeddedData.ReadInt32(190596) <> 0) = EmbeddedData.ReadInt32(190600) OrElse
                                    SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759236), EmbeddedData.ReadInt32(190604) <> 0) = EmbeddedData.ReadInt32(190608) OrElse
                                    SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759259), EmbeddedData.ReadInt32(190612) <> 0) = EmbeddedData.ReadInt32(190616) OrElse
                                    SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759292), EmbeddedData.ReadInt32(190620) <> 0) = EmbeddedData.ReadInt32(190624) OrElse
                                    SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759313), EmbeddedData.ReadInt32(190628) <> 0) = EmbeddedData.ReadInt32(190632) OrElse
                                    SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759348), EmbeddedData.ReadInt32(190636) <> 0) = EmbeddedData.ReadInt32(190640) OrElse
                                    SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759377), EmbeddedData.ReadInt32(190644) <> 0) = EmbeddedData.ReadInt32(190648) OrElse
                                    SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759408), EmbeddedData.ReadInt32(190652) <> 0) = EmbeddedData.ReadInt32(190656) Then
                                    skipped = EmbeddedData.ReadInt32(190664)
                                Else
                                    skipped = EmbeddedData.ReadInt32(190660)
                                End If
                                If (skipped And &HFF) = 0 Then
                                    If SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(81584), EmbeddedData.ReadInt32(190668) <> 0) = EmbeddedData.ReadInt32(190672) Then
                                        columnName = ResourceStrings2.GetString2(759431)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(190680))
                                            parts(EmbeddedData.ReadInt32(190684)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(190688)) = columnName
                                            parts(EmbeddedData.ReadInt32(190692)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(190696)) = newValue
                                            parts(EmbeddedData.ReadInt32(190700)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(190704)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(190676)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759499), EmbeddedData.ReadInt32(190708) <> 0) = EmbeddedData.ReadInt32(190712) Then
                                        columnName = ResourceStrings2.GetString2(759524)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(190720))
                                            parts(EmbeddedData.ReadInt32(190724)) = ResourceStrings2.GetString2(425032)
                                            parts(EmbeddedData.ReadInt32(190728)) = columnName
                                            parts(EmbeddedData.ReadInt32(190732)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(190736)) = CommandKind.FormatDate(Vortex.ToDate(newValue), ResourceStrings2.GetString2(19945))
                                            parts(EmbeddedData.ReadInt32(190740)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(190744)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(190716)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(16869), EmbeddedData.ReadInt32(190748) <> 0) = EmbeddedData.ReadInt32(190752) Then
                                        columnName = ResourceStrings2.GetString2(759563)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(190760))
                                            parts(EmbeddedData.ReadInt32(190764)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(190768)) = columnName
                                            parts(EmbeddedData.ReadInt32(190772)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(190776)) = newValue
                                            parts(EmbeddedData.ReadInt32(190780)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(190784)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(190756)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759598), EmbeddedData.ReadInt32(190788) <> 0) = EmbeddedData.ReadInt32(190792) Then
                                        columnName = ResourceStrings2.GetString2(759613)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(190800))
                                            parts(EmbeddedData.ReadInt32(190804)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(190808)) = columnName
                                            parts(EmbeddedData.ReadInt32(190812)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(190816)) = newValue
                                            parts(EmbeddedData.ReadInt32(190820)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(190824)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(190796)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(81770), EmbeddedData.ReadInt32(190828) <> 0) = EmbeddedData.ReadInt32(190832) Then
                                        columnName = ResourceStrings2.GetString2(759640)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(190840))
                                            parts(EmbeddedData.ReadInt32(190844)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(190848)) = columnName
                                            parts(EmbeddedData.ReadInt32(190852)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(190856)) = newValue
                                            parts(EmbeddedData.ReadInt32(190860)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(190864)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(190836)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(78067), EmbeddedData.ReadInt32(190868) <> 0) = EmbeddedData.ReadInt32(190872) Then
                                        columnName = ResourceStrings2.GetString2(759677)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(190880))
                                            parts(EmbeddedData.ReadInt32(190884)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(190888)) = columnName
                                            parts(EmbeddedData.ReadInt32(190892)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(190896)) = newValue
                                            parts(EmbeddedData.ReadInt32(190900)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(190904)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(190876)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(80141), EmbeddedData.ReadInt32(190908) <> 0) = EmbeddedData.ReadInt32(190912) Then
                                        columnName = ResourceStrings2.GetString2(759714)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(190920))
                                            parts(EmbeddedData.ReadInt32(190924)) = ResourceStrings2.GetString2(424910)
                                            parts(EmbeddedData.ReadInt32(190928)) = columnName
                                            parts(EmbeddedData.ReadInt32(190932)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(190936)) = newValue
                                            parts(EmbeddedData.ReadInt32(190940)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(190944)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(190916)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759757), EmbeddedData.ReadInt32(190948) <> 0) = EmbeddedData.ReadInt32(190952) Then
                                        columnName = ResourceStrings2.GetString2(759796)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(190960))
                                            parts(EmbeddedData.ReadInt32(190964)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(190968)) = columnName
                                            parts(EmbeddedData.ReadInt32(190972)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(190976)) = TypeHolder78.ReplaceText(newValue, ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                                            parts(EmbeddedData.ReadInt32(190980)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(190984)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(190956)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759831), EmbeddedData.ReadInt32(190988) <> 0) = EmbeddedData.ReadInt32(190992) Then
                                        columnName = ResourceStrings2.GetString2(759870)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(191000))
                                            parts(EmbeddedData.ReadInt32(191004)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(191008)) = columnName
                                            parts(EmbeddedData.ReadInt32(191012)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(191016)) = TypeHolder78.ReplaceText(newValue, ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                                            parts(EmbeddedData.ReadInt32(191020)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(191024)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(190996)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759909), EmbeddedData.ReadInt32(191028) <> 0) = EmbeddedData.ReadInt32(191032) Then
                                        columnName = ResourceStrings2.GetString2(759932)
                                        If ShowWarnings Then Veri(EmbeddedData.ReadInt32(191036)) = DefaultHolder55.ToText(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(NickelHolder.Concat(NickelHolder.Concat(ResourceStrings2.GetString2(424814), columnName), ResourceStrings2.GetString2(202760)), SharedHolder051.Map(SharedHolder048.CompareText(newValue, ResourceStrings2.GetString2(106179), EmbeddedData.ReadInt32(191040) <> 0) = EmbeddedData.ReadInt32(191044), EmbeddedData.ReadInt32(191048), EmbeddedData.ReadInt32(191052))), ResourceStrings2.GetString2(759468)), e.Revision))
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759963), EmbeddedData.ReadInt32(191056) <> 0) = EmbeddedData.ReadInt32(191060) Then
                                        columnName = ResourceStrings2.GetString2(759982)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(191068))
                                            parts(EmbeddedData.ReadInt32(191072)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(191076)) = columnName
                                            parts(EmbeddedData.ReadInt32(191080)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(191084)) = newValue
                                            parts(EmbeddedData.ReadInt32(191088)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(191092)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(191064)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(16806), EmbeddedData.ReadInt32(191096) <> 0) = EmbeddedData.ReadInt32(191100) Then
                                        columnName = ResourceStrings2.GetString2(760019)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(191108))
                                            parts(EmbeddedData.ReadInt32(191112)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(191116)) = columnName
                                            parts(EmbeddedData.ReadInt32(191120)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(191124)) = newValue
                                            parts(EmbeddedData.ReadInt32(191128)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(191132)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(191104)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(81605), EmbeddedData.ReadInt32(191136) <> 0) = EmbeddedData.ReadInt32(191140) Then
                                        columnName = ResourceStrings2.GetString2(760056)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(191148))
                                            parts(EmbeddedData.ReadInt32(191152)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(191156)) = columnName
                                            parts(EmbeddedData.ReadInt32(191160)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(191164)) = newValue
                                            parts(EmbeddedData.ReadInt32(191168)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(191172)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(191144)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(760105), EmbeddedData.ReadInt32(191176) <> 0) = EmbeddedData.ReadInt32(191180) Then
                                        columnName = ResourceStrings2.GetString2(760142)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(191188))
                                            parts(EmbeddedData.ReadInt32(191192)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(191196)) = columnName
                                            parts(EmbeddedData.ReadInt32(191200)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(191204)) = newValue
                                            parts(EmbeddedData.ReadInt32(191208)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(191212)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(191184)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(80610), EmbeddedData.ReadInt32(191216) <> 0) = EmbeddedData.ReadInt32(191220) Then
                                        columnName = ResourceStrings2.GetString2(760187)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(191228))
                                            parts(EmbeddedData.ReadInt32(191232)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(191236)) = columnName
                                            parts(EmbeddedData.ReadInt32(191240)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(191244)) = newValue
                                            parts(EmbeddedData.ReadInt32(191248)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(191252)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(191224)) = Cobalt.JoinAll(parts)
                                        End If
                                    Else
                                        If PhotoHolder046.IsDebuggerAttached() Then
                                            Sable.Write(TextFormatter.Combine(ResourceStrings2.GetString2(760220), fieldName, ResourceStrings2.GetString2(509627)))
                                            Sable.Write(NickelHolder.Concat(ResourceStrings2.GetString2(760233), oldValue))
                                            Sable.Write(NickelHolder.Concat(ResourceStrings2.GetString2(760252), newValue))
                                            InstanceHolder12.Pause()
                                        Else
                                            MessageBoxHelper.ShowMessage(TextFormatter.Combine(ResourceStrings2.GetString2(760271), fieldName, ResourceStrings2.GetString2(760310)), CType(EmbeddedData.ReadInt32(191256), MsgBoxStyle), SessionSettings.Value)
                                        End If
                                        CommandKind.LogEvent(NickelHolder.Concat(ResourceStrings2.GetString2(760381), e.Subject), raporismi, ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, Nothing, ErrorHolder.Error)
                                    End If
                                End If

                                Dim historyNeeded As Integer
                                If SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(81770), EmbeddedData.ReadInt32(191260) <> 0) = EmbeddedData.ReadInt32(191264) OrElse
                                    SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759757), EmbeddedData.ReadInt32(191268) <> 0) = EmbeddedData.ReadInt32(191272) OrElse
                                    SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(759831), EmbeddedData.ReadInt32(191276) <> 0) = EmbeddedData.ReadInt32(191280) Then
                                    historyNeeded = EmbeddedData.ReadInt32(191288)
                                Else
                                    historyNeeded = EmbeddedData.ReadInt32(191284)
                                End If
                                If (historyNeeded And &HFF) <> 0 Then
                                    parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(191296))
                                    parts(EmbeddedData.ReadInt32(191300)) = ResourceStrings2.GetString2(760460)
                                    parts(EmbeddedData.ReadInt32(191304)) = InstanceHolder02.ToText(e.Revision)
                                    parts(EmbeddedData.ReadInt32(191308)) = ResourceStrings2.GetString2(760559)
                                    parts(EmbeddedData.ReadInt32(191312)) = columnName
                                    parts(EmbeddedData.ReadInt32(191316)) = ResourceStrings2.GetString2(760616)
                                    parts(EmbeddedData.ReadInt32(191320)) = CommandKind.AdjustDate(ResourceStrings2.GetString2(20593), e.IssuedOn, DateTime.MinValue, EmbeddedData.ReadInt32(191324) <> 0, ResourceStrings2.GetString2(19945))
                                    parts(EmbeddedData.ReadInt32(191328)) = ResourceStrings2.GetString2(760629)
                                    parts(EmbeddedData.ReadInt32(191332)) = InstanceHolder02.ToText(e.Revision)
                                    parts(EmbeddedData.ReadInt32(191336)) = ResourceStrings2.GetString2(42852)
                                    parts(EmbeddedData.ReadInt32(191340)) = columnName
                                    parts(EmbeddedData.ReadInt32(191344)) = ResourceStrings2.GetString2(760815)
                                    parts(EmbeddedData.ReadInt32(191348)) = CommandKind.FormatDate(e.IssuedOn, ResourceStrings2.GetString2(19945))
                                    parts(EmbeddedData.ReadInt32(191352)) = ResourceStrings2.GetString2(40244)
                                    parts(EmbeddedData.ReadInt32(191356)) = oldValue
                                    parts(EmbeddedData.ReadInt32(191360)) = ResourceStrings2.GetString2(40244)
                                    parts(EmbeddedData.ReadInt32(191364)) = newValue
                                    parts(EmbeddedData.ReadInt32(191368)) = ResourceStrings2.GetString2(760834)
                                    parts(EmbeddedData.ReadInt32(191372)) = oldValue
                                    parts(EmbeddedData.ReadInt32(191376)) = ResourceStrings2.GetString2(760951)
                                    parts(EmbeddedData.ReadInt32(191380)) = newValue
                                    parts(EmbeddedData.ReadInt32(191384)) = ResourceStrings2.GetString2(760978)
                                    parts(EmbeddedData.ReadInt32(191388)) = InstanceHolder02.ToText(e.Revision)
                                    parts(EmbeddedData.ReadInt32(191392)) = ResourceStrings2.GetString2(760559)
                                    parts(EmbeddedData.ReadInt32(191396)) = columnName
                                    parts(EmbeddedData.ReadInt32(191400)) = ResourceStrings2.GetString2(760616)
                                    parts(EmbeddedData.ReadInt32(191404)) = CommandKind.AdjustDate(ResourceStrings2.GetString2(20593), e.IssuedOn, DateTime.MinValue, EmbeddedData.ReadInt32(191408) <> 0, ResourceStrings2.GetString2(19945))
                                    parts(EmbeddedData.ReadInt32(191412)) = ResourceStrings2.GetString2(490544)
                                    Veri(EmbeddedData.ReadInt32(191292)) = Cobalt.JoinAll(parts)
                                End If
                                _resultCode = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(191416), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(191420), "", Nothing, ResourceStrings2.GetString2(455341), Veri)
                                If _resultCode < EmbeddedData.ReadInt32(191424) Then
                                    Return EmbeddedData.ReadInt32(191428) <> 0
                                End If
                            End If
                        End If
                    Next
                Else
                    If SlotHolder011.HasText(e.Notes, ResourceStrings2.GetString2(761011), CType(EmbeddedData.ReadInt32(191436), CompareMethod)) Then
                        Dim columnName As String
                        Dim firstPart As String
                        Dim secondPart As String
                        Dim oldA As String
                        Dim oldB As String
                        Dim oldC As String
                        Dim newA As String
                        Dim newB As String
                        Dim newC As String
                        Dim oldD As Object
                        Dim oldE As Object
                        Dim newD As Object
                        Dim newE As Object
                        Dim firstNotes As String = TypeHolder78.ReplaceText(e.Notes, ResourceStrings2.GetString2(761052), ResourceStrings2.GetString2(19826))
                        separators = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(191440))
                        separators(EmbeddedData.ReadInt32(191444)) = ChrW(EmbeddedData.ReadInt32(191448))
                        firstPart = InstanceHolder773.SplitText(firstNotes, separators)(EmbeddedData.ReadInt32(191452))
                        firstPart = StringSlicer.Slice(firstPart, EmbeddedData.ReadInt32(191456), TypeHolder69.FindText(firstPart, ResourceStrings2.GetString2(761089)))
                        Dim secondNotes As String = TypeHolder78.ReplaceText(e.Notes, ResourceStrings2.GetString2(761089), ResourceStrings2.GetString2(19826))
                        separators = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(191460))
                        separators(EmbeddedData.ReadInt32(191464)) = ChrW(EmbeddedData.ReadInt32(191468))
                        secondPart = InstanceHolder773.SplitText(secondNotes, separators)(EmbeddedData.ReadInt32(191472))
                        oldA = TypeHolder78.ReplaceText(TypeHolder106.TrimText(CommandKind.ExtractBetween(firstPart, ResourceStrings2.GetString2(761128), ResourceStrings2.GetString2(761157), EmbeddedData.ReadInt32(191476), EmbeddedData.ReadInt32(191480) <> 0, "", EmbeddedData.ReadInt32(191484) <> 0)), ResourceStrings2.GetString2(35428), "")
                        oldB = TypeHolder78.ReplaceText(TypeHolder106.TrimText(CommandKind.ExtractBetween(firstPart, ResourceStrings2.GetString2(761162), ResourceStrings2.GetString2(761189), EmbeddedData.ReadInt32(191488), EmbeddedData.ReadInt32(191492) <> 0, "", EmbeddedData.ReadInt32(191496) <> 0)), ResourceStrings2.GetString2(35428), "")
                        oldC = TypeHolder78.ReplaceText(TypeHolder106.TrimText(CommandKind.ExtractBetween(firstPart, ResourceStrings2.GetString2(761189), ResourceStrings2.GetString2(761216), EmbeddedData.ReadInt32(191500), EmbeddedData.ReadInt32(191504) <> 0, "", EmbeddedData.ReadInt32(191508) <> 0)), ResourceStrings2.GetString2(35428), "")
                        If TypeHolder69.FindText(firstPart, ResourceStrings2.GetString2(761243)) > EmbeddedData.ReadInt32(191512) And TypeHolder69.FindText(firstPart, ResourceStrings2.GetString2(761278)) > EmbeddedData.ReadInt32(191516) Then
                            oldD = TypeHolder78.ReplaceText(TypeHolder106.TrimText(CommandKind.ExtractBetween(firstPart, ResourceStrings2.GetString2(761243), ResourceStrings2.GetString2(761278), EmbeddedData.ReadInt32(191520), EmbeddedData.ReadInt32(191524) <> 0, "", EmbeddedData.ReadInt32(191528) <> 0)), ResourceStrings2.GetString2(35428), "")
                            oldE = TypeHolder78.ReplaceText(TypeHolder106.TrimText(CommandKind.ExtractBetween(firstPart, ResourceStrings2.GetString2(761278), "", EmbeddedData.ReadInt32(191532), EmbeddedData.ReadInt32(191536) <> 0, "", EmbeddedData.ReadInt32(191540) <> 0)), ResourceStrings2.GetString2(35428), "")
                        End If
                        newA = TypeHolder78.ReplaceText(TypeHolder106.TrimText(CommandKind.ExtractBetween(secondPart, ResourceStrings2.GetString2(761128), ResourceStrings2.GetString2(761157), EmbeddedData.ReadInt32(191544), EmbeddedData.ReadInt32(191548) <> 0, "", EmbeddedData.ReadInt32(191552) <> 0)), ResourceStrings2.GetString2(35428), "")
                        newB = TypeHolder78.ReplaceText(TypeHolder106.TrimText(CommandKind.ExtractBetween(secondPart, ResourceStrings2.GetString2(761162), ResourceStrings2.GetString2(761189), EmbeddedData.ReadInt32(191556), EmbeddedData.ReadInt32(191560) <> 0, "", EmbeddedData.ReadInt32(191564) <> 0)), ResourceStrings2.GetString2(35428), "")
                        newC = TypeHolder78.ReplaceText(TypeHolder106.TrimText(CommandKind.ExtractBetween(secondPart, ResourceStrings2.GetString2(761189), ResourceStrings2.GetString2(761216), EmbeddedData.ReadInt32(191568), EmbeddedData.ReadInt32(191572) <> 0, "", EmbeddedData.ReadInt32(191576) <> 0)), ResourceStrings2.GetString2(35428), "")
                        If TypeHolder69.FindText(secondPart, ResourceStrings2.GetString2(761243)) > EmbeddedData.ReadInt32(191580) And TypeHolder69.FindText(secondPart, ResourceStrings2.GetString2(761323)) > EmbeddedData.ReadInt32(191584) Then
                            newD = TypeHolder78.ReplaceText(TypeHolder106.TrimText(CommandKind.ExtractBetween(secondPart, ResourceStrings2.GetString2(761243), ResourceStrings2.GetString2(761278), EmbeddedData.ReadInt32(191588), EmbeddedData.ReadInt32(191592) <> 0, "", EmbeddedData.ReadInt32(191596) <> 0)), ResourceStrings2.GetString2(35428), "")
                            newE = TypeHolder78.ReplaceText(TypeHolder106.TrimText(CommandKind.ExtractBetween(secondPart, ResourceStrings2.GetString2(761278), "", EmbeddedData.ReadInt32(191600), EmbeddedData.ReadInt32(191604) <> 0, "", EmbeddedData.ReadInt32(191608) <> 0)), ResourceStrings2.GetString2(35428), "")
                        End If

                        If If(SharedHolder048.CompareText(oldA, newA, EmbeddedData.ReadInt32(191612) <> 0) = EmbeddedData.ReadInt32(191616), 1, 0) = EmbeddedData.ReadInt32(191620) Then
                            columnName = ResourceStrings2.GetString2(759870)
                            If ShowWarnings Then
                                parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(191628))
                                parts(EmbeddedData.ReadInt32(191632)) = ResourceStrings2.GetString2(424814)
                                parts(EmbeddedData.ReadInt32(191636)) = columnName
                                parts(EmbeddedData.ReadInt32(191640)) = ResourceStrings2.GetString2(202760)
                                parts(EmbeddedData.ReadInt32(191644)) = TypeHolder78.ReplaceText(SharedHolder151.ToText(newA), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                                parts(EmbeddedData.ReadInt32(191648)) = ResourceStrings2.GetString2(759468)
                                parts(EmbeddedData.ReadInt32(191652)) = InstanceHolder02.ToText(e.Revision)
                                Veri(EmbeddedData.ReadInt32(191624)) = Cobalt.JoinAll(parts)
                            End If
                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(191660))
                            parts(EmbeddedData.ReadInt32(191664)) = ResourceStrings2.GetString2(760460)
                            parts(EmbeddedData.ReadInt32(191668)) = InstanceHolder02.ToText(e.Revision)
                            parts(EmbeddedData.ReadInt32(191672)) = ResourceStrings2.GetString2(760559)
                            parts(EmbeddedData.ReadInt32(191676)) = columnName
                            parts(EmbeddedData.ReadInt32(191680)) = ResourceStrings2.GetString2(760616)
                            parts(EmbeddedData.ReadInt32(191684)) = CommandKind.AdjustDate(ResourceStrings2.GetString2(20593), e.IssuedOn, DateTime.MinValue, EmbeddedData.ReadInt32(191688) <> 0, ResourceStrings2.GetString2(19945))
                            parts(EmbeddedData.ReadInt32(191692)) = ResourceStrings2.GetString2(760629)
                            parts(EmbeddedData.ReadInt32(191696)) = InstanceHolder02.ToText(e.Revision)
                            parts(EmbeddedData.ReadInt32(191700)) = ResourceStrings2.GetString2(42852)
                            parts(EmbeddedData.ReadInt32(191704)) = columnName
                            parts(EmbeddedData.ReadInt32(191708)) = ResourceStrings2.GetString2(760815)
                            parts(EmbeddedData.ReadInt32(191712)) = CommandKind.FormatDate(e.IssuedOn, ResourceStrings2.GetString2(19945))
                            parts(EmbeddedData.ReadInt32(191716)) = ResourceStrings2.GetString2(40244)
                            parts(EmbeddedData.ReadInt32(191720)) = TypeHolder78.ReplaceText(SharedHolder151.ToText(oldA), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                            parts(EmbeddedData.ReadInt32(191724)) = ResourceStrings2.GetString2(40244)
                            parts(EmbeddedData.ReadInt32(191728)) = TypeHolder78.ReplaceText(SharedHolder151.ToText(newA), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                            parts(EmbeddedData.ReadInt32(191732)) = ResourceStrings2.GetString2(760834)
                            parts(EmbeddedData.ReadInt32(191736)) = TypeHolder78.ReplaceText(SharedHolder151.ToText(oldA), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                            parts(EmbeddedData.ReadInt32(191740)) = ResourceStrings2.GetString2(760951)
                            parts(EmbeddedData.ReadInt32(191744)) = TypeHolder78.ReplaceText(SharedHolder151.ToText(newA), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                            parts(EmbeddedData.ReadInt32(191748)) = ResourceStrings2.GetString2(760978)
                            parts(EmbeddedData.ReadInt32(191752)) = InstanceHolder02.ToText(e.Revision)
                            parts(EmbeddedData.ReadInt32(191756)) = ResourceStrings2.GetString2(760559)
                            parts(EmbeddedData.ReadInt32(191760)) = columnName
                            parts(EmbeddedData.ReadInt32(191764)) = ResourceStrings2.GetString2(760616)
                            parts(EmbeddedData.ReadInt32(191768)) = CommandKind.AdjustDate(ResourceStrings2.GetString2(20593), e.IssuedOn, DateTime.MinValue, EmbeddedData.ReadInt32(191772) <> 0, ResourceStrings2.GetString2(19945))
                            parts(EmbeddedData.ReadInt32(191776)) = ResourceStrings2.GetString2(490544)
                            Veri(EmbeddedData.ReadInt32(191656)) = Cobalt.JoinAll(parts)
                            _resultCode = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(191780), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(191784), "", Nothing, ResourceStrings2.GetString2(455341), Veri)
                            If _resultCode < EmbeddedData.ReadInt32(191788) Then
                                Return EmbeddedData.ReadInt32(191792) <> 0
                            End If
                        End If

                        If If(SharedHolder048.CompareText(oldB, newB, EmbeddedData.ReadInt32(191796) <> 0) = EmbeddedData.ReadInt32(191800), 1, 0) = EmbeddedData.ReadInt32(191804) Then
                            columnName = ResourceStrings2.GetString2(759640)
                            If ShowWarnings Then
                                parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(191812))
                                parts(EmbeddedData.ReadInt32(191816)) = ResourceStrings2.GetString2(424814)
                                parts(EmbeddedData.ReadInt32(191820)) = columnName
                                parts(EmbeddedData.ReadInt32(191824)) = ResourceStrings2.GetString2(202760)
                                parts(EmbeddedData.ReadInt32(191828)) = newB
                                parts(EmbeddedData.ReadInt32(191832)) = ResourceStrings2.GetString2(759468)
                                parts(EmbeddedData.ReadInt32(191836)) = InstanceHolder02.ToText(e.Revision)
                                Veri(EmbeddedData.ReadInt32(191808)) = Cobalt.JoinAll(parts)
                            End If
                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(191844))
                            parts(EmbeddedData.ReadInt32(191848)) = ResourceStrings2.GetString2(760460)
                            parts(EmbeddedData.ReadInt32(191852)) = InstanceHolder02.ToText(e.Revision)
                            parts(EmbeddedData.ReadInt32(191856)) = ResourceStrings2.GetString2(760559)
                            parts(EmbeddedData.ReadInt32(191860)) = columnName
                            parts(EmbeddedData.ReadInt32(191864)) = ResourceStrings2.GetString2(760616)
                            parts(EmbeddedData.ReadInt32(191868)) = CommandKind.AdjustDate(ResourceStrings2.GetString2(20593), e.IssuedOn, DateTime.MinValue, EmbeddedData.ReadInt32(191872) <> 0, ResourceStrings2.GetString2(19945))
                            parts(EmbeddedData.ReadInt32(191876)) = ResourceStrings2.GetString2(760629)
                            parts(EmbeddedData.ReadInt32(191880)) = InstanceHolder02.ToText(e.Revision)
                            parts(EmbeddedData.ReadInt32(191884)) = ResourceStrings2.GetString2(42852)
                            parts(EmbeddedData.ReadInt32(191888)) = columnName
                            parts(EmbeddedData.ReadInt32(191892)) = ResourceStrings2.GetString2(760815)
                            parts(EmbeddedData.ReadInt32(191896)) = CommandKind.FormatDate(e.IssuedOn, ResourceStrings2.GetString2(19945))
                            parts(EmbeddedData.ReadInt32(191900)) = ResourceStrings2.GetString2(40244)
                            parts(EmbeddedData.ReadInt32(191904)) = oldB
                            parts(EmbeddedData.ReadInt32(191908)) = ResourceStrings2.GetString2(40244)
                            parts(EmbeddedData.ReadInt32(191912)) = newB
                            parts(EmbeddedData.ReadInt32(191916)) = ResourceStrings2.GetString2(760834)
                            parts(EmbeddedData.ReadInt32(191920)) = oldB
                            parts(EmbeddedData.ReadInt32(191924)) = ResourceStrings2.GetString2(760951)
                            parts(EmbeddedData.ReadInt32(191928)) = newB
                            parts(EmbeddedData.ReadInt32(191932)) = ResourceStrings2.GetString2(760978)
                            parts(EmbeddedData.ReadInt32(191936)) = InstanceHolder02.ToText(e.Revision)
                            parts(EmbeddedData.ReadInt32(191940)) = ResourceStrings2.GetString2(760559)
                            parts(EmbeddedData.ReadInt32(191944)) = columnName
                            parts(EmbeddedData.ReadInt32(191948)) = ResourceStrings2.GetString2(760616)
                            parts(EmbeddedData.ReadInt32(191952)) = CommandKind.AdjustDate(ResourceStrings2.GetString2(20593), e.IssuedOn, DateTime.MinValue, EmbeddedData.ReadInt32(191956) <> 0, ResourceStrings2.GetString2(19945))
                            parts(EmbeddedData.ReadInt32(191960)) = ResourceStrings2.GetString2(490544)
                            Veri(EmbeddedData.ReadInt32(191840)) = Cobalt.JoinAll(parts)
                            _resultCode = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(191964), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(191968), "", Nothing, ResourceStrings2.GetString2(455341), Veri)
                            If _resultCode < EmbeddedData.ReadInt32(191972) Then
                                Return EmbeddedData.ReadInt32(191976) <> 0
                            End If
                        End If

                        If EqualityChecker.Check(oldD, newD, EmbeddedData.ReadInt32(191980) <> 0) Then
                            columnName = ResourceStrings2.GetString2(761364)
                            If ShowWarnings Then Veri(EmbeddedData.ReadInt32(191984)) = DefaultHolder55.ToText(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(NickelHolder.Concat(NickelHolder.Concat(ResourceStrings2.GetString2(424814), columnName), ResourceStrings2.GetString2(202760)), newD), ResourceStrings2.GetString2(759468)), e.Revision))
                            Veri(EmbeddedData.ReadInt32(191988)) = DefaultHolder55.ToText(
                                InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                                InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                                InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                                NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(
                                NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(
                                ResourceStrings2.GetString2(760460), InstanceHolder02.ToText(e.Revision)),
                                ResourceStrings2.GetString2(760559)),
                                columnName),
                                ResourceStrings2.GetString2(760616)),
                                CommandKind.AdjustDate(ResourceStrings2.GetString2(20593), e.IssuedOn, DateTime.MinValue, EmbeddedData.ReadInt32(191992) <> 0, ResourceStrings2.GetString2(19945))),
                                ResourceStrings2.GetString2(361012)),
                                ResourceStrings2.GetString2(761389)),
                                ResourceStrings2.GetString2(761404)),
                                InstanceHolder02.ToText(e.Revision)),
                                ResourceStrings2.GetString2(42852)),
                                columnName),
                                ResourceStrings2.GetString2(760815)),
                                CommandKind.FormatDate(e.IssuedOn, ResourceStrings2.GetString2(19945))),
                                ResourceStrings2.GetString2(40244)),
                                oldD),
                                ResourceStrings2.GetString2(40244)),
                                newD),
                                ResourceStrings2.GetString2(18070)),
                                ResourceStrings2.GetString2(490544)),
                                ResourceStrings2.GetString2(361308)),
                                ResourceStrings2.GetString2(761389)),
                                ResourceStrings2.GetString2(761572)),
                                oldD),
                                ResourceStrings2.GetString2(760951)),
                                newD),
                                ResourceStrings2.GetString2(760978)),
                                e.Revision),
                                ResourceStrings2.GetString2(760559)),
                                columnName),
                                ResourceStrings2.GetString2(760616)),
                                CommandKind.AdjustDate(ResourceStrings2.GetString2(20593), e.IssuedOn, DateTime.MinValue, EmbeddedData.ReadInt32(191996) <> 0, ResourceStrings2.GetString2(19945))),
                                ResourceStrings2.GetString2(490544)))
                            _resultCode = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(192000), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(192004), "", Nothing, ResourceStrings2.GetString2(455341), Veri)
                            If _resultCode < EmbeddedData.ReadInt32(192008) Then
                                Return EmbeddedData.ReadInt32(192012) <> 0
                            End If
                        End If
                    Else
                        Dim notes As String = TypeHolder78.ReplaceText(e.Notes, ResourceStrings2.GetString2(759076), ResourceStrings2.GetString2(19826))
                        separators = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(192016))
                        separators(EmbeddedData.ReadInt32(192020)) = ChrW(EmbeddedData.ReadInt32(192024))
                        Dim entries As String() = InstanceHolder773.SplitText(notes, separators)
                        For entryIndex As Integer = EmbeddedData.ReadInt32(192028) To InstanceHolder262.UpperBound(entries, EmbeddedData.ReadInt32(192032)) - EmbeddedData.ReadInt32(192036) Step EmbeddedData.ReadInt32(192880)
                            Dim entry As String
                            Dim fieldName As String
                            Dim oldValue As String
                            Dim newValue As String
                            Dim columnName As String = ""
                            entry = entries(entryIndex)
                            If CUInt((-If(CUInt(If(TypeHolder69.FindText(entry, ResourceStrings2.GetString2(761649)) > EmbeddedData.ReadInt32(192040), 1, 0)) > CUInt(EmbeddedData.ReadInt32(192044) And &HFFFFFFFFL), 1, 0) And TypeHolder69.FindText(entry, ResourceStrings2.GetString2(761674))) And &HFFFFFFFFL) > CUInt(EmbeddedData.ReadInt32(192048) And &HFFFFFFFFL) Then
                                fieldName = TypeHolder106.TrimText(StringSlicer.Slice(entry, EmbeddedData.ReadInt32(192052), TypeHolder69.FindText(entry, ResourceStrings2.GetString2(761649))))
                                oldValue = TypeHolder78.ReplaceText(StringSlicer.Slice(entry, TypeHolder69.FindText(entry, ResourceStrings2.GetString2(761649)), TypeHolder69.FindText(entry, ResourceStrings2.GetString2(761674)) - TypeHolder69.FindText(entry, ResourceStrings2.GetString2(761649))), ResourceStrings2.GetString2(761649), "")
                                newValue = TypeHolder78.ReplaceText(StringSlicer.Slice(entry, TypeHolder69.FindText(entry, ResourceStrings2.GetString2(761674)), ProtectedHolder97.TextLength(entry) - TypeHolder69.FindText(entry, ResourceStrings2.GetString2(761674))), ResourceStrings2.GetString2(761674), "")
                                If If(SharedHolder048.CompareText(oldValue, newValue, EmbeddedData.ReadInt32(192056) <> 0) = EmbeddedData.ReadInt32(192060), 1, 0) = EmbeddedData.ReadInt32(192064) Then
                                    If SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(60803), EmbeddedData.ReadInt32(192068) <> 0) = EmbeddedData.ReadInt32(192072) Then
                                        columnName = ResourceStrings2.GetString2(760187)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(192080))
                                            parts(EmbeddedData.ReadInt32(192084)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(192088)) = columnName
                                            parts(EmbeddedData.ReadInt32(192092)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(192096)) = CommandKind.CleanText(newValue)
                                            parts(EmbeddedData.ReadInt32(192100)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(192104)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(192076)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(761699), EmbeddedData.ReadInt32(192108) <> 0) = EmbeddedData.ReadInt32(192112) Then
                                        columnName = ResourceStrings2.GetString2(759870)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(192120))
                                            parts(EmbeddedData.ReadInt32(192124)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(192128)) = columnName
                                            parts(EmbeddedData.ReadInt32(192132)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(192136)) = CommandKind.CleanText(newValue)
                                            parts(EmbeddedData.ReadInt32(192140)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(192144)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(192116)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(761734), EmbeddedData.ReadInt32(192148) <> 0) = EmbeddedData.ReadInt32(192152) Then
                                        columnName = ResourceStrings2.GetString2(759796)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(192160))
                                            parts(EmbeddedData.ReadInt32(192164)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(192168)) = columnName
                                            parts(EmbeddedData.ReadInt32(192172)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(192176)) = CommandKind.CleanText(newValue)
                                            parts(EmbeddedData.ReadInt32(192180)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(192184)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(192156)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(80217), EmbeddedData.ReadInt32(192188) <> 0) = EmbeddedData.ReadInt32(192192) Then
                                        columnName = ResourceStrings2.GetString2(761769)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(192200))
                                            parts(EmbeddedData.ReadInt32(192204)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(192208)) = columnName
                                            parts(EmbeddedData.ReadInt32(192212)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(192216)) = CommandKind.CleanText(newValue)
                                            parts(EmbeddedData.ReadInt32(192220)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(192224)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(192196)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(761800), EmbeddedData.ReadInt32(192228) <> 0) = EmbeddedData.ReadInt32(192232) Then
                                        columnName = ResourceStrings2.GetString2(761809)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(192240))
                                            parts(EmbeddedData.ReadInt32(192244)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(192248)) = columnName
                                            parts(EmbeddedData.ReadInt32(192252)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(192256)) = CommandKind.CleanText(newValue)
                                            parts(EmbeddedData.ReadInt32(192260)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(192264)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(192236)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(761836), EmbeddedData.ReadInt32(192268) <> 0) = EmbeddedData.ReadInt32(192272) Then
                                        columnName = ResourceStrings2.GetString2(761873)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(192280))
                                            parts(EmbeddedData.ReadInt32(192284)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(192288)) = columnName
                                            parts(EmbeddedData.ReadInt32(192292)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(192296)) = CommandKind.CleanText(newValue)
                                            parts(EmbeddedData.ReadInt32(192300)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(192304)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(192276)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(761914), EmbeddedData.ReadInt32(192308) <> 0) = EmbeddedData.ReadInt32(192312) Then
                                        columnName = ResourceStrings2.GetString2(760019)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(192320))
                                            parts(EmbeddedData.ReadInt32(192324)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(192328)) = columnName
                                            parts(EmbeddedData.ReadInt32(192332)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(192336)) = CommandKind.CleanText(newValue)
                                            parts(EmbeddedData.ReadInt32(192340)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(192344)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(192316)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(761937), EmbeddedData.ReadInt32(192348) <> 0) = EmbeddedData.ReadInt32(192352) Then
                                        columnName = ResourceStrings2.GetString2(759982)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(192360))
                                            parts(EmbeddedData.ReadInt32(192364)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(192368)) = columnName
                                            parts(EmbeddedData.ReadInt32(192372)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(192376)) = CommandKind.CleanText(newValue)
                                            parts(EmbeddedData.ReadInt32(192380)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(192384)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(192356)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(761958), EmbeddedData.ReadInt32(192388) <> 0) = EmbeddedData.ReadInt32(192392) Then
                                        columnName = ResourceStrings2.GetString2(760142)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(192400))
                                            parts(EmbeddedData.ReadInt32(192404)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(192408)) = columnName
                                            parts(EmbeddedData.ReadInt32(192412)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(192416)) = CommandKind.CleanText(newValue)
                                            parts(EmbeddedData.ReadInt32(192420)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(192424)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(192396)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(78012), EmbeddedData.ReadInt32(192428) <> 0) = EmbeddedData.ReadInt32(192432) Then
                                        columnName = ResourceStrings2.GetString2(761989)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(192440))
                                            parts(EmbeddedData.ReadInt32(192444)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(192448)) = columnName
                                            parts(EmbeddedData.ReadInt32(192452)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(192456)) = CommandKind.CleanText(newValue)
                                            parts(EmbeddedData.ReadInt32(192460)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(192464)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(192436)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(23002), EmbeddedData.ReadInt32(192468) <> 0) = EmbeddedData.ReadInt32(192472) Then
                                        columnName = ResourceStrings2.GetString2(759431)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(192480))
                                            parts(EmbeddedData.ReadInt32(192484)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(192488)) = columnName
                                            parts(EmbeddedData.ReadInt32(192492)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(192496)) = CommandKind.CleanText(newValue)
                                            parts(EmbeddedData.ReadInt32(192500)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(192504)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(192476)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(80554), EmbeddedData.ReadInt32(192508) <> 0) = EmbeddedData.ReadInt32(192512) Then
                                        columnName = ResourceStrings2.GetString2(759613)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(192520))
                                            parts(EmbeddedData.ReadInt32(192524)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(192528)) = columnName
                                            parts(EmbeddedData.ReadInt32(192532)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(192536)) = CommandKind.CleanText(newValue)
                                            parts(EmbeddedData.ReadInt32(192540)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(192544)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(192516)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(60763), EmbeddedData.ReadInt32(192548) <> 0) = EmbeddedData.ReadInt32(192552) Then
                                        columnName = ResourceStrings2.GetString2(762012)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(192560))
                                            parts(EmbeddedData.ReadInt32(192564)) = ResourceStrings2.GetString2(424814)
                                            parts(EmbeddedData.ReadInt32(192568)) = columnName
                                            parts(EmbeddedData.ReadInt32(192572)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(192576)) = CommandKind.CleanText(newValue)
                                            parts(EmbeddedData.ReadInt32(192580)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(192584)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(192556)) = Cobalt.JoinAll(parts)
                                        End If
                                    ElseIf SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(762041), EmbeddedData.ReadInt32(192588) <> 0) = EmbeddedData.ReadInt32(192592) Then
                                        columnName = ResourceStrings2.GetString2(762070)
                                        If ShowWarnings Then
                                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(192600))
                                            parts(EmbeddedData.ReadInt32(192604)) = ResourceStrings2.GetString2(425032)
                                            parts(EmbeddedData.ReadInt32(192608)) = columnName
                                            parts(EmbeddedData.ReadInt32(192612)) = ResourceStrings2.GetString2(202760)
                                            parts(EmbeddedData.ReadInt32(192616)) = CommandKind.CleanText(newValue)
                                            parts(EmbeddedData.ReadInt32(192620)) = ResourceStrings2.GetString2(759468)
                                            parts(EmbeddedData.ReadInt32(192624)) = InstanceHolder02.ToText(e.Revision)
                                            Veri(EmbeddedData.ReadInt32(192596)) = Cobalt.JoinAll(parts)
                                        End If
                                    Else
                                        Dim skipped As Integer
                                        If SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(762111), EmbeddedData.ReadInt32(192628) <> 0) = EmbeddedData.ReadInt32(192632) OrElse
                                            SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(762134), EmbeddedData.ReadInt32(192636) <> 0) = EmbeddedData.ReadInt32(192640) OrElse
                                            SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(60504), EmbeddedData.ReadInt32(192644) <> 0) = EmbeddedData.ReadInt32(192648) OrElse
                                            SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(762179), EmbeddedData.ReadInt32(192652) <> 0) = EmbeddedData.ReadInt32(192656) OrElse
                                            SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(762202), EmbeddedData.ReadInt32(192660) <> 0) = EmbeddedData.ReadInt32(192664) OrElse
                                            SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(762229), EmbeddedData.ReadInt32(192668) <> 0) = EmbeddedData.ReadInt32(192672) Then
                                            skipped = EmbeddedData.ReadInt32(192680)
                                        Else
                                            skipped = EmbeddedData.ReadInt32(192676)
                                        End If
                                        If (skipped And &HFF) = 0 Then
                                            If SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(762254), EmbeddedData.ReadInt32(192684) <> 0) = EmbeddedData.ReadInt32(192688) Then
                                                columnName = ResourceStrings2.GetString2(762283)
                                                If ShowWarnings Then Veri(EmbeddedData.ReadInt32(192692)) = DefaultHolder55.ToText(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(NickelHolder.Concat(NickelHolder.Concat(ResourceStrings2.GetString2(424910), columnName), ResourceStrings2.GetString2(202760)), SharedHolder051.Map(SharedHolder048.CompareText(newValue, ResourceStrings2.GetString2(762326), EmbeddedData.ReadInt32(192696) <> 0) = EmbeddedData.ReadInt32(192700), EmbeddedData.ReadInt32(192704), EmbeddedData.ReadInt32(192708))), ResourceStrings2.GetString2(759468)), e.Revision))
                                            Else
                                                CommandKind.LogEvent(NickelHolder.Concat(ResourceStrings2.GetString2(762335), e.Subject), raporismi, ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, Nothing, ErrorHolder.Error)
                                                If PhotoHolder046.IsDebuggerAttached() Then
                                                    Sable.Write(TextFormatter.Combine(ResourceStrings2.GetString2(760220), fieldName, ResourceStrings2.GetString2(509627)))
                                                    Sable.Write(NickelHolder.Concat(ResourceStrings2.GetString2(760233), oldValue))
                                                    Sable.Write(NickelHolder.Concat(ResourceStrings2.GetString2(760252), newValue))
                                                    InstanceHolder12.Pause()
                                                Else
                                                    MessageBoxHelper.ShowMessage(TextFormatter.Combine(ResourceStrings2.GetString2(762416), fieldName, ResourceStrings2.GetString2(760310)), CType(EmbeddedData.ReadInt32(192712), MsgBoxStyle), SessionSettings.Value)
                                                End If
                                            End If
                                        End If
                                    End If

                                    Dim historyNeeded As Integer
                                    If SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(761699), EmbeddedData.ReadInt32(192716) <> 0) <> EmbeddedData.ReadInt32(192720) AndAlso
                                        SharedHolder048.CompareText(fieldName, ResourceStrings2.GetString2(761734), EmbeddedData.ReadInt32(192724) <> 0) <> EmbeddedData.ReadInt32(192728) Then
                                        historyNeeded = EmbeddedData.ReadInt32(192732)
                                    Else
                                        historyNeeded = EmbeddedData.ReadInt32(192736)
                                    End If
                                    If (historyNeeded And &HFF) <> 0 Then
                                        parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(192744))
                                        parts(EmbeddedData.ReadInt32(192748)) = ResourceStrings2.GetString2(760460)
                                        parts(EmbeddedData.ReadInt32(192752)) = InstanceHolder02.ToText(e.Revision)
                                        parts(EmbeddedData.ReadInt32(192756)) = ResourceStrings2.GetString2(760559)
                                        parts(EmbeddedData.ReadInt32(192760)) = columnName
                                        parts(EmbeddedData.ReadInt32(192764)) = ResourceStrings2.GetString2(760616)
                                        parts(EmbeddedData.ReadInt32(192768)) = CommandKind.AdjustDate(ResourceStrings2.GetString2(20593), e.IssuedOn, DateTime.MinValue, EmbeddedData.ReadInt32(192772) <> 0, ResourceStrings2.GetString2(19945))
                                        parts(EmbeddedData.ReadInt32(192776)) = ResourceStrings2.GetString2(760629)
                                        parts(EmbeddedData.ReadInt32(192780)) = InstanceHolder02.ToText(e.Revision)
                                        parts(EmbeddedData.ReadInt32(192784)) = ResourceStrings2.GetString2(42852)
                                        parts(EmbeddedData.ReadInt32(192788)) = columnName
                                        parts(EmbeddedData.ReadInt32(192792)) = ResourceStrings2.GetString2(760815)
                                        parts(EmbeddedData.ReadInt32(192796)) = CommandKind.FormatDate(e.IssuedOn, ResourceStrings2.GetString2(19945))
                                        parts(EmbeddedData.ReadInt32(192800)) = ResourceStrings2.GetString2(40244)
                                        parts(EmbeddedData.ReadInt32(192804)) = CommandKind.CleanText(oldValue)
                                        parts(EmbeddedData.ReadInt32(192808)) = ResourceStrings2.GetString2(40244)
                                        parts(EmbeddedData.ReadInt32(192812)) = CommandKind.CleanText(newValue)
                                        parts(EmbeddedData.ReadInt32(192816)) = ResourceStrings2.GetString2(760834)
                                        parts(EmbeddedData.ReadInt32(192820)) = CommandKind.CleanText(oldValue)
                                        parts(EmbeddedData.ReadInt32(192824)) = ResourceStrings2.GetString2(760951)
                                        parts(EmbeddedData.ReadInt32(192828)) = CommandKind.CleanText(newValue)
                                        parts(EmbeddedData.ReadInt32(192832)) = ResourceStrings2.GetString2(760978)
                                        parts(EmbeddedData.ReadInt32(192836)) = InstanceHolder02.ToText(e.Revision)
                                        parts(EmbeddedData.ReadInt32(192840)) = ResourceStrings2.GetString2(760559)
                                        parts(EmbeddedData.ReadInt32(192844)) = columnName
                                        parts(EmbeddedData.ReadInt32(192848)) = ResourceStrings2.GetString2(760616)
                                        parts(EmbeddedData.ReadInt32(192852)) = CommandKind.AdjustDate(ResourceStrings2.GetString2(20593), e.IssuedOn, DateTime.MinValue, EmbeddedData.ReadInt32(192856) <> 0, ResourceStrings2.GetString2(19945))
                                        parts(EmbeddedData.ReadInt32(192860)) = ResourceStrings2.GetString2(490544)
                                        Veri(EmbeddedData.ReadInt32(192740)) = Cobalt.JoinAll(parts)
                                        _resultCode = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(192864), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(192868), "", Nothing, ResourceStrings2.GetString2(455341), Veri)
                                        If _resultCode < EmbeddedData.ReadInt32(192872) Then
                                            Return EmbeddedData.ReadInt32(192876) <> 0
                                        End If
                                    End If
                                End If
                            End If
                        Next
                    End If
                End If
            End If

            _resultCode = AppStartup.ExecuteCommand(NickelHolder.Concat(ResourceStrings2.GetString2(762455), InstanceHolder02.ToText(e.Number)), CType(EmbeddedData.ReadInt32(192884), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(192888), "", Nothing, "", DefaultOptions.Value)
            If _resultCode < EmbeddedData.ReadInt32(192892) Then
                Return EmbeddedData.ReadInt32(192896) <> 0
            End If
        Catch ex As Exception
            CommandKind.LogEvent(NickelHolder.Concat(ResourceStrings2.GetString2(751467), e.Subject), raporismi, ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, Nothing, ErrorHolder.Error)
            If PhotoHolder046.IsDebuggerAttached() Then
                InstanceHolder12.Pause()
            Else
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(758820), CType(EmbeddedData.ReadInt32(192900), MsgBoxStyle), SessionSettings.Value)
            End If
            Return EmbeddedData.ReadInt32(192904) <> 0
        End Try
        Return EmbeddedData.ReadInt32(192908) <> 0
    End Function

End Class
