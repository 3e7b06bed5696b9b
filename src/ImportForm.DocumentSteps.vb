Imports System.ServiceModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.Spreadsheet
Imports DevExpress.Skins
Imports DevExpress.Utils
Partial Public NotInheritable Class ImportForm
    Inherits XtraForm

    Private Function ImportRecords2() As Boolean
        Dim table As DataTable
        Dim result As Integer
        Dim parameters As String()
        Dim fileName As String
        Dim filePath As String
        Dim index As Integer
        Dim choice As String
        Try
            parameters = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(31868))
            parameters(EmbeddedData.ReadInt32(31872)) = StringTable.GetString2(187209)
            parameters(EmbeddedData.ReadInt32(31876)) = StringTable.GetString2(188041)
            result = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(31880), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(31884), "", Nothing, StringTable.GetString2(166154), parameters)
            If result < EmbeddedData.ReadInt32(31888) Then
                Return EmbeddedData.ReadInt32(31892) <> 0
            End If
            table = AppStartup.QueryTable(StringTable.GetString2(188657), CType(EmbeddedData.ReadInt32(31896), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(31900))
            SharedHolder118.SetMaximum(TimerHost.GetProperties(progressBar), PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) - EmbeddedData.ReadInt32(31904))
            ProtectedHolder125.SetVisible(progressBar, EmbeddedData.ReadInt32(31908) <> 0)
            For index = EmbeddedData.ReadInt32(31912) To PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) - EmbeddedData.ReadInt32(31916)
                ProtectedInstanceHolder072.SetEditValue(progressBar, index)
                filePath = DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), index), StringTable.GetString2(189083)))
                fileName = AccessFlags.ExtractName(filePath)
                SlotHolder008.SetText(Me, NickelHolder.Concat(StringTable.GetString2(189102), filePath))
                If AccessFlags.FileExists(filePath) Then
                    Try
                        choice = PageScraper.ReplaceFileInteractive(filePath, InstanceHolder70.Convert2(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), index), StringTable.GetString2(16747))), CType(EmbeddedData.ReadInt32(31920), PageScraper.ChoiceKind))
                        If SharedHolder048.CompareText(choice, "", EmbeddedData.ReadInt32(31924) <> 0) <> EmbeddedData.ReadInt32(31928) Then
                            result = AppStartup.ExecuteCommand(DefaultHolder55.ToText(InstanceHolder162.ConcatObject(NickelHolder.Concat(NickelHolder.Concat(StringTable.GetString2(189151), choice), StringTable.GetString2(189240)), SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), index), StringTable.GetString2(20649)))), CType(EmbeddedData.ReadInt32(31932), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(31936), "", Nothing, "", DefaultOptions.Value)
                            If result < EmbeddedData.ReadInt32(31940) Then
                                MessageBoxHelper.ShowMessage(StringTable.GetString2(189263), CType(EmbeddedData.ReadInt32(31944), MsgBoxStyle), SessionSettings.Value)
                            End If
                        End If
                    Catch fileEx As Exception
                        MessageBoxHelper.ShowMessage(NickelHolder.Concat(filePath, ": " & fileEx.Message), MsgBoxStyle.Critical, SessionSettings.Value)
                    End Try
                End If
            Next
            Return EmbeddedData.ReadInt32(31952) <> 0
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        Finally
            ProtectedHolder125.SetVisible(progressBar, EmbeddedData.ReadInt32(31956) <> 0)
        End Try
        Return False
    End Function

    Private Function ProcessSourceLines() As Boolean
        Dim lines As String()
        Dim count As Integer
        Dim name As String
        Dim extension As String
        Dim table As DataTable
        Dim editorForm As RichEditRibbonForm
        Try
            count = EmbeddedData.ReadInt32(32008)
            lines = LineSplitter.Split(_secondColumnValue)
            SharedHolder118.SetMaximum(TimerHost.GetProperties(progressBar), CInt(StringArrayHelper.GetLength(lines)) - EmbeddedData.ReadInt32(32012))
            ProtectedHolder125.SetVisible(progressBar, EmbeddedData.ReadInt32(32016) <> 0)
            For Each line As String In lines
                If If(SlotHolder011.MatchText(SharedHolder151.ToText(line), StringTable.GetString2(189308), CType(EmbeddedData.ReadInt32(32024), CompareMethod)), 1, 0) = EmbeddedData.ReadInt32(32028) Then
                    count += EmbeddedData.ReadInt32(32032)
                    ProtectedInstanceHolder072.SetEditValue(progressBar, count)
                    SlotHolder008.SetText(Me, NickelHolder.Concat(StringTable.GetString2(189315), line))
                    name = TypeHolder78.ReplaceText(AccessFlags.GetFileName(line), StringTable.GetString2(35428), "")
                    extension = AccessFlags.GetExtension(line)
                    Dim isSupported As Boolean = CByte(If(SharedHolder048.CompareText(extension, StringTable.GetString2(189358), EmbeddedData.ReadInt32(32036) <> 0) = EmbeddedData.ReadInt32(32040) OrElse SharedHolder048.CompareText(extension, StringTable.GetString2(189367), EmbeddedData.ReadInt32(32044) <> 0) = EmbeddedData.ReadInt32(32048), EmbeddedData.ReadInt32(32056), EmbeddedData.ReadInt32(32052))) <> 0
                    If isSupported Then
                        table = AppStartup.QueryTable(TextFormatter.Concat(StringTable.GetString2(189378), name, StringTable.GetString2(189479)), CType(EmbeddedData.ReadInt32(32060), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(32064))
                        If PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(32068) Then
                            editorForm = New RichEditRibbonForm(EmbeddedData.ReadInt32(32072), CType(EmbeddedData.ReadInt32(32076), RichEditRibbonForm.DocumentMode), EmbeddedData.ReadInt32(32080), line, EmbeddedData.ReadInt32(32084), EmbeddedData.ReadInt32(32088) <> 0, "", EmbeddedData.ReadInt32(32092) <> 0, DefaultOptions.Value)
                            SharedHolder042.CloseForm(editorForm)
                        End If
                    End If
                End If
            Next
            Return EmbeddedData.ReadInt32(32100) <> 0
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        Finally
            ProtectedHolder125.SetVisible(progressBar, EmbeddedData.ReadInt32(32104) <> 0)
        End Try
        Return False
    End Function

    Private Function ExportReport() As Boolean
        Dim table As DataTable
        Dim index As Integer
        Dim firstValue As String
        Dim secondValue As String
        Dim result As Integer
        Dim command As String
        Try
            table = AppStartup.QueryTable(StringTable.GetString2(189578), CType(EmbeddedData.ReadInt32(32108), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(32112))
            For index = EmbeddedData.ReadInt32(32116) To PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) - EmbeddedData.ReadInt32(32120)
                firstValue = DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), index), StringTable.GetString2(189734)))
                secondValue = DefaultHolder55.ToText(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), index), StringTable.GetString2(189739)))
                Dim parts As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(32124))
                parts(EmbeddedData.ReadInt32(32128)) = StringTable.GetString2(189744)
                parts(EmbeddedData.ReadInt32(32132)) = firstValue
                parts(EmbeddedData.ReadInt32(32136)) = StringTable.GetString2(189880)
                parts(EmbeddedData.ReadInt32(32140)) = firstValue
                parts(EmbeddedData.ReadInt32(32144)) = StringTable.GetString2(190048)
                parts(EmbeddedData.ReadInt32(32148)) = MessageShower.Combine(secondValue, StringTable.GetString2(190099))
                parts(EmbeddedData.ReadInt32(32152)) = StringTable.GetString2(190120)
                command = Cobalt.Join(parts)
                result = AppStartup.ExecuteCommand(command, CType(EmbeddedData.ReadInt32(32156), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(32160), "", Nothing, "", DefaultOptions.Value)
                If result < EmbeddedData.ReadInt32(32164) Then
                    MessageBoxHelper.ShowMessage(StringTable.GetString2(190221), CType(EmbeddedData.ReadInt32(32168), MsgBoxStyle), SessionSettings.Value)
                    Return EmbeddedData.ReadInt32(32172) <> 0
                End If
            Next
            Return EmbeddedData.ReadInt32(32180) <> 0
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
        ProtectedHolder125.SetVisible(progressBar, EmbeddedData.ReadInt32(32184) <> 0)
        Return False
    End Function

    Private Function ValidateEntries2() As Boolean
        Dim result As Integer
        Dim parameters As String()
        Try
            parameters = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(32188))
            parameters(EmbeddedData.ReadInt32(32192)) = StringTable.GetString2(190282)
            result = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(32196), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(32200), "", Nothing, StringTable.GetString2(192156), parameters)
            If result = EmbeddedData.ReadInt32(32204) Then
                Return EmbeddedData.ReadInt32(32208) <> 0
            End If
        Catch ex As Exception
        End Try
        Return False
    End Function
End Class
