Partial Public NotInheritable Class RecordImporter

    Public Shared Function ImportRecords(pn As PageScraper.Report, pKayitTipi As String, pFiles As String, pTumDetaylarTable As DataTable, pSablon As String) As Boolean
        Dim lRecipient As String
        Dim lValue As String
        Dim lBody As String
        Dim lCode As String
        Dim lTable As DataTable
        Dim lCommands() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(189592))

        Try
            If SharedHolder83.IsMatch(pn.IssuedOn, SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(pTumDetaylarTable), EmbeddedData.ReadInt32(189596)), StringTable.GetString(88375)), EmbeddedData.ReadInt32(189600) <> 0) Then
                ShowWarnings = EmbeddedData.ReadInt32(189604) <> 0
            Else
                ShowWarnings = EmbeddedData.ReadInt32(189608) <> 0
            End If

            lRecipient = pn.Recipient
            If SlotHolder011.IsLike(pKayitTipi, StringTable.GetString(756820), CType(EmbeddedData.ReadInt32(189612), CompareMethod)) Then
                lCode = AccessFlags.ExtractText(pKayitTipi, StringTable.GetString(752733), StringTable.GetString(96991), EmbeddedData.ReadInt32(189616), EmbeddedData.ReadInt32(189620) <> 0, "", EmbeddedData.ReadInt32(189624) <> 0)
                lBody = TypeHolder78.ReplaceText(AccessFlags.ExtractText(pKayitTipi, StringTable.GetString(754682), StringTable.GetString(384121), EmbeddedData.ReadInt32(189628), EmbeddedData.ReadInt32(189632) <> 0, "", EmbeddedData.ReadInt32(189636) <> 0), StringTable.GetString(35428), "")
                lValue = AccessFlags.ExtractText(lBody, StringTable.GetString(752221), StringTable.GetString(753539), EmbeddedData.ReadInt32(189640), EmbeddedData.ReadInt32(189644) <> 0, "", EmbeddedData.ReadInt32(189648) <> 0)
            Else
                lCode = AccessFlags.ExtractText(pKayitTipi, StringTable.GetString(752733), StringTable.GetString(756917), EmbeddedData.ReadInt32(189652), EmbeddedData.ReadInt32(189656) <> 0, "", EmbeddedData.ReadInt32(189660) <> 0)
                lBody = TypeHolder78.ReplaceText(AccessFlags.ExtractText(pKayitTipi, StringTable.GetString(754682), StringTable.GetString(384121), EmbeddedData.ReadInt32(189664), EmbeddedData.ReadInt32(189668) <> 0, "", EmbeddedData.ReadInt32(189672) <> 0), StringTable.GetString(35428), "")
                lValue = AccessFlags.ExtractText(lBody, StringTable.GetString(753480), StringTable.GetString(756966), EmbeddedData.ReadInt32(189688), EmbeddedData.ReadInt32(189692) <> 0, "", EmbeddedData.ReadInt32(189696) <> 0)
            End If

            If ProtectedHolder97.GetLength(lCode) < EmbeddedData.ReadInt32(189712) Then
                lTable = AppStartup.QueryTable(SharedHolder432.Join(StringTable.GetString(753657), CommandKind.CleanText(lRecipient), StringTable.GetString(754996), InstanceHolder02.ToText(CInt(PageScraper.Classify(lValue, "")))), CType(EmbeddedData.ReadInt32(189716), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(189720))
                If PhotoHolder117.Count(SharedInstanceHolder062.GetRows(lTable)) = EmbeddedData.ReadInt32(189724) Then
                    lCode = PhotoHolder080.ToText(PrintSettings.GetField(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(lTable), EmbeddedData.ReadInt32(189728)), EmbeddedData.ReadInt32(189732)))
                Else
                    lCommands(EmbeddedData.ReadInt32(189736)) = SharedHolder432.Join(StringTable.GetString(108629), lBody, StringTable.GetString(108742), InstanceHolder02.ToText(pn.Number))
                    _resultCode = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(189740), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(189744), "", Nothing, StringTable.GetString(756601), lCommands)
                    If _resultCode < EmbeddedData.ReadInt32(189748) Then
                        Return EmbeddedData.ReadInt32(189752) <> 0
                    End If
                End If
            End If

            Dim lIndex As Integer = EmbeddedData.ReadInt32(189756)
            Dim lParts() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(189760))
            lParts(EmbeddedData.ReadInt32(189764)) = StringTable.GetString(108629)
            lParts(EmbeddedData.ReadInt32(189768)) = lBody
            lParts(EmbeddedData.ReadInt32(189772)) = StringTable.GetString(753845)
            lParts(EmbeddedData.ReadInt32(189776)) = CommandKind.CleanText(lCode)
            lParts(EmbeddedData.ReadInt32(189780)) = StringTable.GetString(753866)
            lParts(EmbeddedData.ReadInt32(189784)) = InstanceHolder02.ToText(pn.Number)
            lCommands(lIndex) = Cobalt.Concat(lParts)
            _resultCode = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(189788), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(189792), "", Nothing, StringTable.GetString(754370), lCommands)
            If _resultCode < EmbeddedData.ReadInt32(189796) Then
                Return EmbeddedData.ReadInt32(189800) <> 0
            End If
        Catch ex As Exception
            Dim lReported As Boolean = AccessFlags.ReportError(NickelHolder.Combine(StringTable.GetString(751467), pn.Subject), pKayitTipi, DocumentFormatEnum.AuthCredentials.DefaultMode, DocumentFormatEnum.AuthCredentials.DefaultLevel, CType(Nothing, String()), ErrorHolder.Error)
            If PhotoHolder046.IsDebuggerAttached() Then
                InstanceHolder12.Pause()
            Else
                Dim lAnswer As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(757006), CType(EmbeddedData.ReadInt32(189804), MsgBoxStyle), SessionSettings.Value)
            End If
            Return EmbeddedData.ReadInt32(189808) <> 0
        End Try

        Return EmbeddedData.ReadInt32(189812) <> 0
    End Function

    Public Shared Function ImportAttachments(pn As PageScraper.Report, pKayitTipi As String, pFiles As String, pTumDetaylarTable As DataTable, pSablon As String) As Boolean
        Throw New NotSupportedException("RecordImporter.ImportAttachments: the SQL that imports this part of the report is not part of the program's source.")
    End Function

End Class
