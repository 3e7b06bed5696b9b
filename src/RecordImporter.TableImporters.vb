Partial Public NotInheritable Class RecordImporter

    Public Shared Function ExportTable(ByVal report As PageScraper.Report, ByVal source As String, ByVal context As String, ByVal table As DataTable, ByVal tag As String) As Boolean

        Dim parts As String()
        Dim rawText As String, cleanText As String, joined As String
        Dim issuedDate As DateTime
        Dim commands As String()
        Dim commandName As String
        Dim result As Boolean
        Dim index As Integer
        Dim separators As Char()
        Dim pieces As String()
        Try

            commands = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(187040))
            If SharedHolder83.AreEqual(report.IssuedOn, SingletonHolder32.GetField(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(187044)), StringTable.GetString(88375)), EmbeddedData.ReadInt32(187048) <> 0) Then
                ShowWarnings = EmbeddedData.ReadInt32(187052) <> 0
            Else
                ShowWarnings = EmbeddedData.ReadInt32(187056) <> 0
            End If

            commandName = StringTable.GetString(751416)
            cleanText = TypeHolder78.Replace(AccessFlags.ExtractText(source, StringTable.GetString(750911), "", EmbeddedData.ReadInt32(187060), EmbeddedData.ReadInt32(187064) <> 0, "", EmbeddedData.ReadInt32(187068) <> 0), StringTable.GetString(35428), "")
            Dim trimmed As String = TypeHolder106.Trim(TypeHolder78.Replace(cleanText, StringTable.GetString(751016), ""))
            separators = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(187072))
            separators(EmbeddedData.ReadInt32(187076)) = ChrW(EmbeddedData.ReadInt32(187080))
            parts = InstanceHolder773.Split(trimmed, separators)
            issuedDate = Vortex.ToDate(TypeHolder106.Trim(parts(CInt(StringArrayHelper.GetLength(parts)) - EmbeddedData.ReadInt32(187084))))

            If CInt(StringArrayHelper.GetLength(parts)) > EmbeddedData.ReadInt32(187088) Then
                For index = EmbeddedData.ReadInt32(187092) To CInt(StringArrayHelper.GetLength(parts)) - EmbeddedData.ReadInt32(187096) Step EmbeddedData.ReadInt32(187112)
                    joined = DefaultHolder55.ToText(DecimalBoxer.Append(joined, InstanceHolder162.Append(SharedHolder051.Map(If(SharedHolder048.Compare(joined, "", EmbeddedData.ReadInt32(187100) <> 0) = EmbeddedData.ReadInt32(187104), 1, 0) = EmbeddedData.ReadInt32(187108), StringTable.GetString(411121), ""), parts(index))))
                Next
            Else
                joined = parts(EmbeddedData.ReadInt32(187116))
            End If

            pieces = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(187124))
            pieces(EmbeddedData.ReadInt32(187128)) = StringTable.GetString(751055)
            pieces(EmbeddedData.ReadInt32(187132)) = AccessFlags.FormatDate(issuedDate, StringTable.GetString(19945))
            pieces(EmbeddedData.ReadInt32(187136)) = StringTable.GetString(748197)
            pieces(EmbeddedData.ReadInt32(187140)) = InstanceHolder02.AsText(report.Revision)
            pieces(EmbeddedData.ReadInt32(187144)) = StringTable.GetString(35428)
            commands(EmbeddedData.ReadInt32(187120)) = Cobalt.Join(pieces)

            pieces = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(187152))
            pieces(EmbeddedData.ReadInt32(187156)) = StringTable.GetString(751136)
            pieces(EmbeddedData.ReadInt32(187160)) = joined
            pieces(EmbeddedData.ReadInt32(187164)) = StringTable.GetString(748197)
            pieces(EmbeddedData.ReadInt32(187168)) = InstanceHolder02.AsText(report.Revision)
            pieces(EmbeddedData.ReadInt32(187172)) = StringTable.GetString(35428)
            commands(EmbeddedData.ReadInt32(187148)) = Cobalt.Join(pieces)

            commands(EmbeddedData.ReadInt32(187176)) = SharedHolder432.Concat(StringTable.GetString(108629), cleanText, StringTable.GetString(108742), InstanceHolder02.AsText(report.Number))

            _resultCode = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(187180), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(187184), "", Nothing, StringTable.GetString(455341), commands)

            If _resultCode < EmbeddedData.ReadInt32(187188) Then
                result = EmbeddedData.ReadInt32(187192) <> 0
                Return result
            End If
        Catch ex As Exception
            InstanceHolder252.SetError(ex)
            Dim reported As Boolean = AccessFlags.ReportFailure(NickelHolder.Concat(StringTable.GetString(751467), report.Subject), source, DocumentFormatEnum.AuthCredentials.Primary, DocumentFormatEnum.AuthCredentials.Fallback, Nothing, ErrorHolder.Error)
            If PhotoHolder046.IsDebuggerAttached() Then
                InstanceHolder12.Pause()
            Else
                Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(751480), CType(EmbeddedData.ReadInt32(187196), MsgBoxStyle), SessionSettings.Value)
            End If
            result = EmbeddedData.ReadInt32(187200) <> 0
            SharedInstanceHolder121.Reset()
            Return result
        End Try
        result = EmbeddedData.ReadInt32(187204) <> 0
        Return result

    End Function

    Public Shared Function ImportTable(ByVal report As PageScraper.Report, ByVal source As String, ByVal context As String, ByVal table As DataTable, ByVal tag As String) As Boolean
        Dim titleText As String, rawText As String, cleanText As String
        Dim commands As String()
        Dim issuedDate As DateTime
        Dim commandName As String
        Dim result As Boolean
        Dim separators As Char()
        Dim pieces As String()
        Try

            commands = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(187272))
            If SharedHolder83.AreEqual(report.IssuedOn, SingletonHolder32.GetField(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(187276)), StringTable.GetString(88375)), EmbeddedData.ReadInt32(187280) <> 0) Then
                ShowWarnings = EmbeddedData.ReadInt32(187284) <> 0
            Else
                ShowWarnings = EmbeddedData.ReadInt32(187288) <> 0
            End If
            commandName = StringTable.GetString(751616)

            cleanText = TypeHolder78.Replace(AccessFlags.ExtractText(source, StringTable.GetString(751649), "", EmbeddedData.ReadInt32(187292), EmbeddedData.ReadInt32(187296) <> 0, "", EmbeddedData.ReadInt32(187300) <> 0), StringTable.GetString(35428), "")
            separators = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(187304))
            separators(EmbeddedData.ReadInt32(187308)) = ChrW(EmbeddedData.ReadInt32(187312))
            issuedDate = Vortex.ToDate(TypeHolder106.Trim(InstanceHolder773.Split(cleanText, separators)(EmbeddedData.ReadInt32(187316))))
            titleText = TypeHolder78.Replace(AccessFlags.ExtractText(cleanText, StringTable.GetString(187037), "", EmbeddedData.ReadInt32(187320), EmbeddedData.ReadInt32(187324) <> 0, "", EmbeddedData.ReadInt32(187328) <> 0), StringTable.GetString(35428), "")

            pieces = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(187336))
            pieces(EmbeddedData.ReadInt32(187340)) = StringTable.GetString(751724)
            pieces(EmbeddedData.ReadInt32(187344)) = AccessFlags.FormatDate(issuedDate, StringTable.GetString(19945))
            pieces(EmbeddedData.ReadInt32(187348)) = StringTable.GetString(748197)
            pieces(EmbeddedData.ReadInt32(187352)) = InstanceHolder02.AsText(report.Revision)
            pieces(EmbeddedData.ReadInt32(187356)) = StringTable.GetString(35428)
            commands(EmbeddedData.ReadInt32(187332)) = Cobalt.Join(pieces)

            commands(EmbeddedData.ReadInt32(187360)) = SharedHolder432.Concat(StringTable.GetString(108629), cleanText, StringTable.GetString(108742), InstanceHolder02.AsText(report.Number))

            _resultCode = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(187364), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(187368), "", Nothing, StringTable.GetString(455341), commands)
            If _resultCode < EmbeddedData.ReadInt32(187372) Then
                result = EmbeddedData.ReadInt32(187376) <> 0
                Return result
            End If

        Catch ex As Exception
            InstanceHolder252.SetError(ex)
            Dim reported As Boolean = AccessFlags.ReportFailure(NickelHolder.Concat(StringTable.GetString(751467), report.Subject), source, DocumentFormatEnum.AuthCredentials.Primary, DocumentFormatEnum.AuthCredentials.Fallback, Nothing, ErrorHolder.Error)
            If PhotoHolder046.IsDebuggerAttached() Then
                InstanceHolder12.Pause()
            Else
                Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(751807), CType(EmbeddedData.ReadInt32(187380), MsgBoxStyle), SessionSettings.Value)
            End If
            result = EmbeddedData.ReadInt32(187384) <> 0
            SharedInstanceHolder121.Reset()
            Return result
        End Try
        result = EmbeddedData.ReadInt32(187388) <> 0
        Return result
    End Function

    Public Shared Function ImportRows3(ByVal report As PageScraper.Report, ByVal source As String, ByVal context As String, ByVal table As DataTable, ByVal tag As String) As Boolean
        Throw New NotSupportedException("RecordImporter.ImportRows3: the SQL that imports this part of the report is not part of the program's source.")
    End Function

    ' ImportForm2.ProcessRecord calls these three for three more report subjects. Nothing in the code
    ' says which of the uncalled importers of the same signature (ImportRecord, ImportRecordFromPath,
    ' ExportTable) each would be, so they stay apart.
    Public Shared Function ImportRows2(ByVal report As PageScraper.Report, ByVal source As String, ByVal context As String, ByVal table As DataTable, ByVal tag As String) As Boolean
        Throw MissingImporter("ImportRows2")
    End Function

    Public Shared Function ImportRecords2(ByVal report As PageScraper.Report, ByVal source As String, ByVal context As String, ByVal table As DataTable, ByVal tag As String) As Boolean
        Throw MissingImporter("ImportRecords2")
    End Function

    Public Shared Function ImportRecords3(ByVal report As PageScraper.Report, ByVal source As String, ByVal context As String, ByVal table As DataTable, ByVal tag As String) As Boolean
        Throw MissingImporter("ImportRecords3")
    End Function

    Private Shared Function MissingImporter(ByVal member As String) As NotSupportedException
        Return New NotSupportedException("RecordImporter." & member & ": the importer ProcessRecord calls for this report subject is not part of the program's source.")
    End Function

End Class
