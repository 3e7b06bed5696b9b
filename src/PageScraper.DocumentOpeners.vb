Partial Public NotInheritable Class PageScraper

    Public Shared Function ShowDatabaseDialog(recordId As Integer, docType As String, owner As IWin32Window, Optional confirm As Boolean = True) As Boolean
        Try
            Dim tips As String
            Dim matched As Integer
            If SharedHolder048.Compare(docType, StringTable.GetString(22836), EmbeddedData.ReadInt32(214664) <> 0) <> EmbeddedData.ReadInt32(214668) AndAlso
               SharedHolder048.Compare(docType, StringTable.GetString(274961), EmbeddedData.ReadInt32(214672) <> 0) <> EmbeddedData.ReadInt32(214676) AndAlso
               SharedHolder048.Compare(docType, StringTable.GetString(274922), EmbeddedData.ReadInt32(214680) <> 0) <> EmbeddedData.ReadInt32(214684) Then
                matched = EmbeddedData.ReadInt32(214688)
            Else
                matched = EmbeddedData.ReadInt32(214692)
            End If
            If (matched And &HFF) <> 0 Then
                tips = StringTable.GetString(274961)
            ElseIf SharedHolder048.Compare(docType, StringTable.GetString(270743), EmbeddedData.ReadInt32(214696) <> 0) = EmbeddedData.ReadInt32(214700) Then
                If confirm Then
                    ShowImportDialog(CType(EmbeddedData.ReadInt32(214704), CellStatus), InstanceHolder02.ToText(EmbeddedData.ReadInt32(214708) * recordId), owner, EmbeddedData.ReadInt32(214712) <> 0)
                End If
                tips = docType
            Else
                tips = docType
            End If
            Dim dbc As DataTable = AppStartup.QueryTable(TextFormatter.Concat(StringTable.GetString(829240), tips, StringTable.GetString(35428)), CType(EmbeddedData.ReadInt32(214716), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(214720))
            Dim idadd As Integer
            If PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(dbc)) = EmbeddedData.ReadInt32(214724) Then
                idadd = CountMatchingRecords(tips)
                If idadd = EmbeddedData.ReadInt32(214728) Then
                    Dim mess As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(829355), CType(EmbeddedData.ReadInt32(214732), MsgBoxStyle), SessionSettings.Value)
                    Return EmbeddedData.ReadInt32(214736) <> 0
                End If
                dbc = AppStartup.QueryTable(NickelHolder.Concat(StringTable.GetString(829675), InstanceHolder02.ToText(idadd)), CType(EmbeddedData.ReadInt32(214740), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(214744))
            End If
            idadd = InstanceHolder70.Convert2(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(dbc), EmbeddedData.ReadInt32(214748)), StringTable.GetString(20649)))
            Dim grname_old As String = DefaultHolder55.AsString(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(dbc), EmbeddedData.ReadInt32(214752)), StringTable.GetString(54795)))
            If SharedHolder048.Compare(grname_old, StringTable.GetString(203275), EmbeddedData.ReadInt32(214756) <> 0) = EmbeddedData.ReadInt32(214760) Then
                Dim sheetForm As New SpreadsheetRibbonForm(idadd, CType(EmbeddedData.ReadInt32(214764), SpreadsheetRibbonForm.ActionMode), recordId, "", docType, EmbeddedData.ReadInt32(214768) <> 0)
                GaugeHost.ShowDialog(sheetForm, owner)
            ElseIf SharedHolder048.Compare(grname_old, StringTable.GetString(203268), EmbeddedData.ReadInt32(214772) <> 0) = EmbeddedData.ReadInt32(214776) Then
                Dim editForm As New RichEditRibbonForm(idadd, CType(EmbeddedData.ReadInt32(214780), RichEditRibbonForm.DocumentMode), IntConverter.Convert(recordId), "", EmbeddedData.ReadInt32(214784), EmbeddedData.ReadInt32(214788) <> 0, "", EmbeddedData.ReadInt32(214792) <> 0, DefaultOptions.Value)
                GaugeHost.ShowDialog(editForm, owner)
            End If
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
        Return False

    End Function


    Public Shared Function CountMatchingRecords(tips As String) As Integer
        Dim result As Integer
        Try
            Dim drafts As DataTable = SiteNoteSync.LoadDraftDocuments("", "", EmbeddedData.ReadInt32(214848), tips)
            If PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(drafts)) > EmbeddedData.ReadInt32(214852) Then
                Dim nameValue As String = DefaultHolder55.AsString(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(drafts), EmbeddedData.ReadInt32(214856)), StringTable.GetString(202108))).Replace("'", "''")
                Dim noteValue As String = DefaultHolder55.AsString(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(drafts), EmbeddedData.ReadInt32(214860)), StringTable.GetString(280051))).Replace("'", "''")
                Dim codeValue As String = DefaultHolder55.AsString(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(drafts), EmbeddedData.ReadInt32(214864)), StringTable.GetString(202021))).Replace("'", "''")
                Dim flagValue As Boolean = PhotoHolder073.AsBoolean(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(drafts), EmbeddedData.ReadInt32(214868)), StringTable.GetString(202187)))
                Dim content As Byte() = ByteArrayCaster.Cast(SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(drafts), EmbeddedData.ReadInt32(214872)), StringTable.GetString(17442)))
                Dim commandText As String = DefaultHolder55.AsString(
                    InstanceHolder162.Append(
                        InstanceHolder162.Append(
                            InstanceHolder162.Append(
                                InstanceHolder162.Append(
                                    NickelHolder.Concat(
                                        NickelHolder.Concat(
                                            NickelHolder.Concat(
                                                NickelHolder.Concat(
                                                    NickelHolder.Concat(
                                                        NickelHolder.Concat(StringTable.GetString(829772), nameValue),
                                                        StringTable.GetString(40244)),
                                                    codeValue),
                                                StringTable.GetString(184965)),
                                            tips),
                                        StringTable.GetString(62809)),
                                    SharedHolder051.Map(flagValue, CObj(EmbeddedData.ReadInt32(214876)), CObj(EmbeddedData.ReadInt32(214880)))),
                                StringTable.GetString(42852)),
                            noteValue),
                        StringTable.GetString(18070)))
                Dim affected As Integer = AppStartup.ExecuteCommand(commandText, CType(EmbeddedData.ReadInt32(214884), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(214888), StringTable.GetString(184999), content, "", DefaultOptions.Value)
                If affected > EmbeddedData.ReadInt32(214892) Then
                    result = affected
                Else
                    result = EmbeddedData.ReadInt32(214896)
                End If
            Else
                result = EmbeddedData.ReadInt32(214900)
            End If
        Catch ex As Exception
            result = EmbeddedData.ReadInt32(214904)
        End Try
        Return result
    End Function

    Public Shared Sub OpenDocument(recordId As Integer, docType As String)
        Try
            If SharedHolder048.Compare(AccessFlags.GetKind(docType), StringTable.GetString(189358), EmbeddedData.ReadInt32(214908) <> 0) = EmbeddedData.ReadInt32(214912) And SlotHolder011.Contains(AccessFlags.GetText(docType), StringTable.GetString(829954), CType(EmbeddedData.ReadInt32(214916), CompareMethod)) Then
                Dim editForm As New RichEditRibbonForm(EmbeddedData.ReadInt32(214920), CType(EmbeddedData.ReadInt32(214924), RichEditRibbonForm.DocumentMode), recordId, docType, EmbeddedData.ReadInt32(214928), EmbeddedData.ReadInt32(214932) <> 0, "", EmbeddedData.ReadInt32(214936) <> 0, DefaultOptions.Value)
                Falcon.Show(editForm)
            Else
                Dim opened As Boolean = AccessFlags.Process(docType)
            End If
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub
End Class
