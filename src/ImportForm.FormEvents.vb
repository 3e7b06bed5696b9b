' Event handlers for the import form. A click handler settles the _backupFolder field, sometimes
' through a server connection dialog, and passes it to DataAccess2.Transfer. It then validates the
' folder and rewrites two numeric columns of each row in a query filtered by _sourceName, before
' offering a set of follow-up commands. Its steps run in a fixed order, and each can leave early
' with Exit Try. One step sets _backupFolder, and the later transfer and folder check read it. A
' closing handler and a setup handler sit beside it, and all three report failures through
' ExceptionReporter and rethrow.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraRichEdit.API.Native

Partial Public NotInheritable Class ImportForm
    Inherits XtraForm

    ''' <summary>
    ''' Runs as a chain of guarded steps inside one Try. Any Exit Try skips the remaining steps but
    ''' still reaches Finally. Booleans are turned into 1 or 0 and compared with integers read from
    ''' EmbeddedData, so which branch each test takes depends on those stored values.
    ''' </summary>
    Private Sub OnUpdateLinkClick(sender As Object, e As EventArgs)
        Dim table As DataTable = Nothing
        Dim isValid As Boolean
        Dim connectionForm As ServerConnectionForm = Nothing
        Dim recordId As Integer
        Dim secondValue, firstValue As Single
        Dim affected, rowIndex As Integer
        Dim firstError, secondError As Exception
        Try
            ' The first query's result decides whether _backupFolder starts from the credentials'
            ' default folder. The same expression over the table later bounds the row loop.
            table = AppStartup.QueryTable(StringTable.GetString(132385), CType(EmbeddedData.ReadInt32(29036), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(29040))
            Dim matches As Boolean = PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(table)) = EmbeddedData.ReadInt32(29044)
            If matches Then
            Else
                _backupFolder = ExportContext.AuthCredentials.DefaultFolder
            End If

            ' When the Exists result and then the Prepare result both match the stored values, the
            ' method ends here without showing the dialog, keeping _backupFolder as set above.
            matches = DataAccess2.Exists(StringTable.GetString(123701), ExportContext.Connection)
            Dim check As Boolean
            If matches Then
                check = If(DataAccess2.Prepare(StringTable.GetString(123701), ExportContext.Connection, CType(EmbeddedData.ReadInt32(29048), CommandKind.ImportMode)), 1, 0) = EmbeddedData.ReadInt32(29052)
                If check Then
                    Exit Try
                End If
            End If

            ' The dialog's result code picks the path. One value takes _backupFolder from the
            ' dialog's instance name editor. Any other shows a message, calls SharedHolder042 on
            ' this form and stops.
            connectionForm = New ServerConnectionForm
            Dim shownResult As DialogResult = Falcon.Invoke(connectionForm)
            check = CInt(SharedHolder104.Invoke(connectionForm)) = EmbeddedData.ReadInt32(29056)
            If check Then
                _backupFolder = ReaderHost.Invoke(connectionForm.InstanceNameEdit)
            Else
                MessageBoxHelper.ShowMessage(StringTable.GetString(132478), CType(EmbeddedData.ReadInt32(29060), MsgBoxStyle), SessionSettings.Value)
                SharedHolder042.Invoke(Me)
                Exit Try
            End If

            ' Transfer gets the folder chosen above, three table strings and the shared
            ' connection. Its outcome either ends in a message and the same SharedHolder042 call,
            ' or moves on to the confirm-text check.
            check = If(DataAccess2.Transfer(StringTable.GetString(123701), _backupFolder, StringTable.GetString(132523), StringTable.GetString(99199), StringTable.GetString(99221), ExportContext.Connection, CType(EmbeddedData.ReadInt32(29064), CommandKind.ImportMode)), 1, 0) = EmbeddedData.ReadInt32(29068)
            If check Then
                Dim failedAnswer As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(132478), CType(EmbeddedData.ReadInt32(29072), MsgBoxStyle), SessionSettings.Value)
                SharedHolder042.Invoke(Me)
            Else
                ' ConfirmText is compared with an empty string, and the compare flag comes from
                ' whether a stored integer is nonzero. One outcome only shows a message and ends
                ' the method.
                check = SharedHolder048.CompareStrings(ExportContext.AuthCredentials.ConfirmText, "", EmbeddedData.ReadInt32(29076) <> 0) = EmbeddedData.ReadInt32(29080)
                If check Then
                    Dim cancelAnswer As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(132534), CType(EmbeddedData.ReadInt32(29084), MsgBoxStyle), SessionSettings.Value)
                Else
                    ' The folder check drives both the status picture and the label on the form,
                    ' and also decides whether the row updates run at all.
                    isValid = ExportContext.CheckFolder(_backupFolder)
                    Me.SetStatusIndicator(statusPictureEdit, statusLabelControl, isValid, StringTable.GetString(132621))
                    check = If(isValid, 1, 0) = EmbeddedData.ReadInt32(29088)
                    If check Then
                        Exit Try
                    End If
                    ' Rows are queried again, this time filtered by _sourceName, and each row is
                    ' then updated in turn.
                    table = AppStartup.QueryTable(StringTable.GetString(132694), CType(EmbeddedData.ReadInt32(29092), CommandKind.DbConnection), _sourceName, EmbeddedData.ReadInt32(29096))
                    ' Start, end offset and step all come from stored integers, so the loop covers
                    ' whatever index range they give over the table's rows.
                    For rowIndex = EmbeddedData.ReadInt32(29100) To PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(table)) - EmbeddedData.ReadInt32(29104) Step EmbeddedData.ReadInt32(29172)
                        ' Both values are reset to stored defaults on every row. A row whose
                        ' column is skipped or fails to convert therefore never reuses the
                        ' previous row's number.
                        firstValue = EmbeddedData.ReadSingle(29108)
                        secondValue = EmbeddedData.ReadSingle(29112)

                        ' Each column read has its own Try. A bad value in one column leaves that
                        ' value at its default and stops neither the other column nor the row's
                        ' update. The caught exception is kept in firstError or secondError for
                        ' the outer report.
                        Try
                            check = If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(table), rowIndex), StringTable.GetString(132966)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(29116)
                            If check Then firstValue = SingletonHolder09.ToNumber(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(table), rowIndex), StringTable.GetString(132966)))
                        Catch ex As Exception
                            InstanceHolder252.SetError(ex)
                            firstError = ex
                            SharedInstanceHolder121.Reset()
                        End Try
                        Try
                            check = If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(table), rowIndex), StringTable.GetString(132975)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(29120)
                            If check Then secondValue = SingletonHolder09.ToNumber(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(table), rowIndex), StringTable.GetString(132975)))
                        Catch ex As Exception
                            InstanceHolder252.SetError(ex)
                            secondError = ex
                            SharedInstanceHolder121.Reset()
                        End Try
                        ' The row's id column is converted outside any inner Try, so a failure
                        ' here goes to the outer handler and ends the loop.
                        recordId = InstanceHolder70.Convert2(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(table), rowIndex), StringTable.GetString(48492)))
                        ' The command text is built by concatenating table strings with the two
                        ' values and the record id. For each value, SharedHolder051.Map receives
                        ' three things: whether the value equals a stored default, a fixed table
                        ' string, and the value formatted and passed through ReplaceText with two
                        ' more table strings and a CompareMethod. The record id is appended last.
                        affected = AppStartup.ExecuteCommand(DefaultHolder55.ToText(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(StringTable.GetString(132986), SharedHolder051.Map(firstValue = EmbeddedData.ReadSingle(29124), StringTable.GetString(35431), SharedInstanceHolder044.ReplaceText(SharedHolder1313.FormatValue(firstValue), StringTable.GetString(36914), StringTable.GetString(48356), EmbeddedData.ReadInt32(29128), EmbeddedData.ReadInt32(29132), CType(EmbeddedData.ReadInt32(29136), CompareMethod)))), StringTable.GetString(133077)), SharedHolder051.Map(secondValue = EmbeddedData.ReadSingle(29140), StringTable.GetString(35431), SharedInstanceHolder044.ReplaceText(SharedHolder1313.FormatValue(secondValue), StringTable.GetString(36914), StringTable.GetString(48356), EmbeddedData.ReadInt32(29144), EmbeddedData.ReadInt32(29148), CType(EmbeddedData.ReadInt32(29152), CompareMethod)))), StringTable.GetString(133096)), recordId)), CType(EmbeddedData.ReadInt32(29156), CommandKind.DbConnection), _sourceName, EmbeddedData.ReadInt32(29160), "", Nothing, "", DefaultOptions.Value)
                        ' An affected count below the stored threshold shows a message and
                        ' abandons the remaining rows.
                        check = affected < EmbeddedData.ReadInt32(29164)
                        If check Then
                            Dim updateAnswer As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(133121), CType(EmbeddedData.ReadInt32(29168), MsgBoxStyle), SessionSettings.Value)
                            Exit Try
                        End If
                    Next
                    ' Once the loop finishes without leaving early, the user is asked once. Only
                    ' the matching answer runs the six follow-up commands, each with an empty
                    ' source name.
                    check = CInt(MessageBoxHelper.ShowMessage(StringTable.GetString(133295), CType(EmbeddedData.ReadInt32(29176), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(29180)
                    If check Then
                        affected = AppStartup.ExecuteCommand(StringTable.GetString(133841), CType(EmbeddedData.ReadInt32(29184), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(29188), "", Nothing, "", DefaultOptions.Value)
                        affected = AppStartup.ExecuteCommand(StringTable.GetString(133960), CType(EmbeddedData.ReadInt32(29192), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(29196), "", Nothing, "", DefaultOptions.Value)
                        affected = AppStartup.ExecuteCommand(StringTable.GetString(134079), CType(EmbeddedData.ReadInt32(29200), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(29204), "", Nothing, "", DefaultOptions.Value)
                        affected = AppStartup.ExecuteCommand(StringTable.GetString(134194), CType(EmbeddedData.ReadInt32(29208), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(29212), "", Nothing, "", DefaultOptions.Value)
                        affected = AppStartup.ExecuteCommand(StringTable.GetString(134309), CType(EmbeddedData.ReadInt32(29216), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(29220), "", Nothing, "", DefaultOptions.Value)
                        affected = AppStartup.ExecuteCommand(StringTable.GetString(134420), CType(EmbeddedData.ReadInt32(29224), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(29228), "", Nothing, "", DefaultOptions.Value)
                    End If
                End If
            End If
        Catch ex As Exception
            ' The handler's arguments and the locals declared before the Try are placed into an
            ' array at stored indices, so the report carries their values at the moment of
            ' failure. Throw then rethrows the original exception with its stack intact.
            Dim state As Object() = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(29232))
            state(EmbeddedData.ReadInt32(29236)) = Me
            state(EmbeddedData.ReadInt32(29240)) = sender
            state(EmbeddedData.ReadInt32(29244)) = e
            state(EmbeddedData.ReadInt32(29248)) = table
            state(EmbeddedData.ReadInt32(29252)) = isValid
            state(EmbeddedData.ReadInt32(29256)) = connectionForm
            state(EmbeddedData.ReadInt32(29260)) = recordId
            state(EmbeddedData.ReadInt32(29264)) = secondValue
            state(EmbeddedData.ReadInt32(29268)) = firstValue
            state(EmbeddedData.ReadInt32(29272)) = affected
            state(EmbeddedData.ReadInt32(29276)) = rowIndex
            state(EmbeddedData.ReadInt32(29280)) = firstError
            state(EmbeddedData.ReadInt32(29284)) = secondError
            ExceptionReporter.Report(ex, state)
            Throw
        Finally
            ' Runs after normal completion, after any Exit Try and after the rethrow, so the
            ' dialog is disposed whenever one was created.
            If connectionForm IsNot Nothing Then connectionForm.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Any exception reaching the outer handler is reported with the form, the event arguments and
    ''' lastError, then rethrown.
    ''' </summary>
    Private Sub HandleFormClosing(sender As Object, e As FormClosingEventArgs)
        Dim lastError As Exception = Nothing
        Try
            Try
            Catch ex As Exception
                InstanceHolder252.SetError(ex)
                lastError = ex
                Dim closingAnswer As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(134531), CType(EmbeddedData.ReadInt32(29288), MsgBoxStyle), SessionSettings.Value)
                SharedInstanceHolder121.Reset()
            End Try
        Catch ex As Exception
            ExceptionReporter.ReportEvent(ex, Me, sender, e, lastError)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' _groupControls is replaced by a new object on each call, so running this again discards
    ''' earlier registrations rather than adding to them.
    ''' </summary>
    Private Sub SetupGroupControls(sender As Object, e As EventArgs)
        Dim flag As Boolean
        Try
            _groupControls = SharedInstanceHolder017.Create()
            ' Eight registrations follow, each under a key read from EmbeddedData. grp_miktar is
            ' passed twice with keys from two different offsets, so both keys lead to the same
            ' control.
            PhotoHolder125.Invoke(_groupControls, EmbeddedData.ReadInt32(29292), grp_stok_kodu)
            PhotoHolder125.Invoke(_groupControls, EmbeddedData.ReadInt32(29296), grp_stok_aciklamasi)
            PhotoHolder125.Invoke(_groupControls, EmbeddedData.ReadInt32(29300), grp_miktar)
            PhotoHolder125.Invoke(_groupControls, EmbeddedData.ReadInt32(29304), grp_miktar)
            PhotoHolder125.Invoke(_groupControls, EmbeddedData.ReadInt32(29308), grp_satir_kdv_tutari)
            PhotoHolder125.Invoke(_groupControls, EmbeddedData.ReadInt32(29312), grp_kdv_orani)
            PhotoHolder125.Invoke(_groupControls, EmbeddedData.ReadInt32(29316), grp_birim)
            PhotoHolder125.Invoke(_groupControls, EmbeddedData.ReadInt32(29320), grp_parti_kodu)
            ' The two sync calls differ only in the severity they pass. Each shows its own message
            ' when its result matches the stored value. A failed result stops neither the second
            ' sync nor the final counterEdit setting.
            Dim syncCheck As Boolean = If(SiteNoteSync.SyncMasterData(CType(EmbeddedData.ReadInt32(29324), SiteNoteSync.Severity)), 1, 0) = EmbeddedData.ReadInt32(29328)
            If syncCheck Then
                Dim firstAnswer As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(134566), CType(EmbeddedData.ReadInt32(29332), MsgBoxStyle), SessionSettings.Value)
            End If
            syncCheck = If(SiteNoteSync.SyncMasterData(CType(EmbeddedData.ReadInt32(29336), SiteNoteSync.Severity)), 1, 0) = EmbeddedData.ReadInt32(29340)
            If syncCheck Then
                Dim secondAnswer As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(134645), CType(EmbeddedData.ReadInt32(29344), MsgBoxStyle), SessionSettings.Value)
            End If
            GasketHolder.Invoke(counterEdit, Decimal.One)
        Catch ex As Exception
            ExceptionReporter.ReportEvent(ex, Me, sender, e, flag)
            Throw
        End Try
    End Sub
End Class
