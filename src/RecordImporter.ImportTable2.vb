Option Strict Off

Partial Public NotInheritable Class RecordImporter

    Public Shared Function ImportTable2(record As PageScraper.Report, content As String, source As String, table As DataTable, tag As String) As Boolean
        Dim unusedText As String
        Dim category As Object
        Dim unusedValue, code, section, recipient As String
        Dim commands() As String
        Dim keyText, marker As String
        Dim kind As Integer
        Dim existing, matches As DataTable
        Dim caughtError As Exception
        Try
            commands = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(188280))
            Dim parts() As String
            Try
                If SharedHolder83.CompareEqual(record.IssuedOn, SingletonHolder32.GetItem(ColumnAccessor.GetAt(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(188284)), StringTable.GetString(88375)), EmbeddedData.ReadInt32(188288) <> 0) Then
                    ShowWarnings = EmbeddedData.ReadInt32(188292) <> 0
                Else
                    ShowWarnings = EmbeddedData.ReadInt32(188296) <> 0
                End If
                recipient = record.Recipient
                marker = StringTable.GetString(754521)
                keyText = AccessFlags.Extract(content, StringTable.GetString(754572), StringTable.GetString(754597), EmbeddedData.ReadInt32(188300), EmbeddedData.ReadInt32(188304) <> 0, "", EmbeddedData.ReadInt32(188308) <> 0)
                If ProtectedHolder97.GetLength(keyText) < EmbeddedData.ReadInt32(188312) Then
                    section = TypeHolder78.Replace(AccessFlags.Extract(content, StringTable.GetString(754682), StringTable.GetString(754735), EmbeddedData.ReadInt32(188316), EmbeddedData.ReadInt32(188320) <> 0, "", EmbeddedData.ReadInt32(188324) <> 0), StringTable.GetString(35428), "")
                ElseIf ProtectedHolder97.GetLength(keyText) > EmbeddedData.ReadInt32(188328) Then
                    existing = AppStartup.QueryTable(TextFormatter.Concat(StringTable.GetString(753657), CommandKind.CleanText(recipient), StringTable.GetString(35428)), CType(EmbeddedData.ReadInt32(188332), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(188336))
                    If PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(existing)) = EmbeddedData.ReadInt32(188340) Then
                        keyText = PhotoHolder080.ToText(PrintSettings.GetValue(ColumnAccessor.GetAt(SharedInstanceHolder062.GetRows(existing), EmbeddedData.ReadInt32(188344)), EmbeddedData.ReadInt32(188348)))
                    ElseIf ShowWarnings Then
                        MessageBoxHelper.ShowMessage(TextFormatter.Concat(StringTable.GetString(754790), InstanceHolder02.ToText(record.Number), StringTable.GetString(754839)), CType(EmbeddedData.ReadInt32(188352), MsgBoxStyle), SessionSettings.Value)
                        Return EmbeddedData.ReadInt32(188356) <> 0
                    End If
                Else
                    section = TypeHolder106.TrimText(TypeHolder78.Replace(AccessFlags.Extract(content, StringTable.GetString(746656), StringTable.GetString(754928), EmbeddedData.ReadInt32(188360), EmbeddedData.ReadInt32(188364) <> 0, "", EmbeddedData.ReadInt32(188368) <> 0), StringTable.GetString(35428), ""))
                End If
                If SlotHolder011.Contains(section, StringTable.GetString(754979), CType(EmbeddedData.ReadInt32(188372), CompareMethod)) Then
                    code = AccessFlags.Extract(section, StringTable.GetString(752221), StringTable.GetString(753539), EmbeddedData.ReadInt32(188376), EmbeddedData.ReadInt32(188380) <> 0, "", EmbeddedData.ReadInt32(188384) <> 0)
                Else
                    code = AccessFlags.Extract(section, StringTable.GetString(753480), "", EmbeddedData.ReadInt32(188388), EmbeddedData.ReadInt32(188392) <> 0, "", EmbeddedData.ReadInt32(188396) <> 0)
                End If
                kind = CInt(PageScraper.Classify(code, ""))
                If ProtectedHolder97.GetLength(keyText) < EmbeddedData.ReadInt32(188400) Then
                    matches = AppStartup.QueryTable(SharedHolder432.Concat(StringTable.GetString(753657), CommandKind.CleanText(recipient), StringTable.GetString(754996), InstanceHolder02.ToText(kind)), CType(EmbeddedData.ReadInt32(188404), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(188408))
                    If PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(matches)) = EmbeddedData.ReadInt32(188412) Then
                        keyText = PhotoHolder080.ToText(PrintSettings.GetValue(ColumnAccessor.GetAt(SharedInstanceHolder062.GetRows(matches), EmbeddedData.ReadInt32(188416)), EmbeddedData.ReadInt32(188420)))
                    End If
                End If
                category = PageScraper.Classify("", EmbeddedData.ReadInt32(188424) <> 0, PageScraper.Classify(code, ""))
                Dim firstIndex As Integer = EmbeddedData.ReadInt32(188428)
                parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(188432))
                parts(EmbeddedData.ReadInt32(188436)) = StringTable.GetString(108629)
                parts(EmbeddedData.ReadInt32(188440)) = CommandKind.CleanText(section)
                parts(EmbeddedData.ReadInt32(188444)) = StringTable.GetString(753845)
                parts(EmbeddedData.ReadInt32(188448)) = CommandKind.CleanText(keyText)
                parts(EmbeddedData.ReadInt32(188452)) = StringTable.GetString(753866)
                parts(EmbeddedData.ReadInt32(188456)) = InstanceHolder02.ToText(record.Number)
                commands(firstIndex) = Cobalt.Join(parts)
                Dim secondIndex As Integer = EmbeddedData.ReadInt32(188460)
                parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(188464))
                parts(EmbeddedData.ReadInt32(188468)) = StringTable.GetString(753891)
                parts(EmbeddedData.ReadInt32(188472)) = CommandKind.CleanText(keyText)
                parts(EmbeddedData.ReadInt32(188476)) = StringTable.GetString(754014)
                parts(EmbeddedData.ReadInt32(188480)) = CommandKind.CleanText(recipient)
                parts(EmbeddedData.ReadInt32(188484)) = StringTable.GetString(755029)
                parts(EmbeddedData.ReadInt32(188488)) = CommandKind.CleanText(keyText)
                parts(EmbeddedData.ReadInt32(188492)) = StringTable.GetString(40244)
                parts(EmbeddedData.ReadInt32(188496)) = CommandKind.CleanText(recipient)
                parts(EmbeddedData.ReadInt32(188500)) = StringTable.GetString(755253)
                parts(EmbeddedData.ReadInt32(188504)) = CommandKind.CleanText(code)
                parts(EmbeddedData.ReadInt32(188508)) = StringTable.GetString(754339)
                parts(EmbeddedData.ReadInt32(188512)) = AccessFlags.FormatValue(record.IssuedOn, StringTable.GetString(19945))
                parts(EmbeddedData.ReadInt32(188516)) = StringTable.GetString(18070)
                commands(secondIndex) = Cobalt.Join(parts)
                _resultCode = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(188524), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(188528), "", Nothing, StringTable.GetString(754370), commands)
                If _resultCode < EmbeddedData.ReadInt32(188532) Then
                    Return EmbeddedData.ReadInt32(188536) <> 0
                End If
            Catch er As Exception
                InstanceHolder252.SetError(er)
                caughtError = er
                AccessFlags.ReportError(NickelHolder.Concat(StringTable.GetString(751467), record.Subject), content, ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, Nothing, ErrorHolder.Error)
                If PhotoHolder046.IsDebuggerAttached() Then
                    InstanceHolder12.Pause()
                Else
                    MessageBoxHelper.ShowMessage(StringTable.GetString(755296), CType(EmbeddedData.ReadInt32(188540), MsgBoxStyle), SessionSettings.Value)
                End If
                ImportTable2 = EmbeddedData.ReadInt32(188544) <> 0
                SharedInstanceHolder121.Reset()
                Return ImportTable2
            End Try
            Return EmbeddedData.ReadInt32(188548) <> 0
        Catch eu As Exception
            Dim values() As Object = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(188552))
            values(EmbeddedData.ReadInt32(188556)) = record
            values(EmbeddedData.ReadInt32(188560)) = content
            values(EmbeddedData.ReadInt32(188564)) = source
            values(EmbeddedData.ReadInt32(188568)) = table
            values(EmbeddedData.ReadInt32(188572)) = tag
            values(EmbeddedData.ReadInt32(188576)) = unusedText
            values(EmbeddedData.ReadInt32(188580)) = category
            values(EmbeddedData.ReadInt32(188584)) = unusedValue
            values(EmbeddedData.ReadInt32(188588)) = code
            values(EmbeddedData.ReadInt32(188592)) = section
            values(EmbeddedData.ReadInt32(188596)) = recipient
            values(EmbeddedData.ReadInt32(188600)) = commands
            values(EmbeddedData.ReadInt32(188604)) = keyText
            values(EmbeddedData.ReadInt32(188608)) = marker
            values(EmbeddedData.ReadInt32(188612)) = ImportTable2
            values(EmbeddedData.ReadInt32(188616)) = kind
            values(EmbeddedData.ReadInt32(188620)) = existing
            values(EmbeddedData.ReadInt32(188624)) = matches
            values(EmbeddedData.ReadInt32(188628)) = caughtError
            ExceptionReporter.Report(eu, values)
            Throw
        End Try
    End Function

End Class
