' Brings the connected database up to a required level. It picks and checks the connection, runs
' two preparatory actions, then reads the stored level from a query whose row count selects one of
' three branches. When the stored level is below the target, it shows a wait form and runs the
' update, then runs up to three further checks, each of which can show a message and end the
' session. Both levels live in shared fields, so they persist between calls and are visible to the
' helper checks.
Imports DevExpress.XtraEditors

Partial Public NotInheritable Class ChoiceSet
    ''' <summary>
    ''' Set from a field of the query result, or from an embedded value after the insert command
    ''' runs; otherwise it keeps the value from an earlier call.
    ''' </summary>
    Private Shared _storedLevel As Integer
    ''' <summary>
    ''' Reloaded from embedded data at the start of every call, before the early check path can
    ''' return.
    ''' </summary>
    Private Shared _targetLevel As Integer

    ''' <summary>
    ''' Connects, reads the stored database level and upgrades it when it is behind the target
    ''' in _targetLevel. When the mode check matches and withChecks is True, only RunSiteChecks runs
    ''' and nothing else is touched. Any exception shows a message and returns a fixed result rather
    ''' than propagating.
    ''' </summary>
    Public Shared Function UpgradeDatabase(ownerForm As XtraForm, Optional mode As CommandKind.ImportMode = CommandKind.ImportMode.Normal, Optional withChecks As Boolean = True) As Boolean
        Dim levelTable As System.Data.DataTable
        Dim affected As Int32
        Dim updated As Boolean
        ' Records whether the wait form is open, so the Catch block closes it only when it was
        ' actually shown.
        Dim waitShown As Boolean
        Try
            affected = EmbeddedData.ReadInt32(151580)
            _targetLevel = EmbeddedData.ReadInt32(151584)
            ' Returning here skips connection selection, both actions and the level query, so no
            ' shared state except _targetLevel changes.
            If mode = EmbeddedData.ReadInt32(151588) And withChecks Then
                Return RunSiteChecks()
            End If
            ' The Boolean comparison is turned into 1 or 0 so it can be matched against an
            ' embedded integer. On a match, CheckConnection decides between assigning a connection
            ' and ending the session; otherwise a connection is assigned directly.
            If If(CommandKind.AreEqual(InstanceHolder128.Resolve(CType(EmbeddedData.ReadInt32(151592), CommandKind.DbConnection)), ExportContext.DefaultConnection), 1, 0) = EmbeddedData.ReadInt32(151596) Then
                If CheckConnection(CType(EmbeddedData.ReadInt32(151600), CommandKind.DbConnection)) Then
                    ExportContext.AuthCredentials.Connection = CType(EmbeddedData.ReadInt32(151604), CommandKind.DbConnection)
                Else
                    DialogHost.EndSession()
                End If
            Else
                ExportContext.AuthCredentials.Connection = CType(EmbeddedData.ReadInt32(151608), CommandKind.DbConnection)
            End If
            ' Both actions run in this order, before the level query reads the table.
            ExecuteAction(CType(EmbeddedData.ReadInt32(151612), ActionKind), ResourceStrings2.GetString2(1595), "", "", "", EmbeddedData.ReadInt32(151616) <> 0, EmbeddedData.ReadInt32(151620) <> 0, CType(EmbeddedData.ReadInt32(151624), CommandKind.DbConnection), ResourceStrings2.GetString2(20649), EmbeddedData.ReadInt32(151628) <> 0, EmbeddedData.ReadInt32(151632) <> 0)
            ExecuteAction(CType(EmbeddedData.ReadInt32(151636), ActionKind), ResourceStrings2.GetString2(1595), ResourceStrings2.GetString2(50125), ResourceStrings2.GetString2(532652), "", EmbeddedData.ReadInt32(151640) <> 0, EmbeddedData.ReadInt32(151644) <> 0, CType(EmbeddedData.ReadInt32(151648), CommandKind.DbConnection), ResourceStrings2.GetString2(20649), EmbeddedData.ReadInt32(151652) <> 0, EmbeddedData.ReadInt32(151656) <> 0)
            levelTable = AppStartup.QueryTable(ResourceStrings2.GetString2(532659), CType(EmbeddedData.ReadInt32(151660), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(151664))
            ' The row count picks the branch: a count equal to one embedded value reads the level
            ' from a row, a count above another shows a message and ends the session, and any
            ' other count runs the insert command and uses an embedded level.
            If PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(levelTable)) = EmbeddedData.ReadInt32(151668) Then
                _storedLevel = InstanceHolder70.Convert2(PrintSettings.GetField(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(levelTable), EmbeddedData.ReadInt32(151672)), EmbeddedData.ReadInt32(151676)))
            ElseIf PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(levelTable)) > EmbeddedData.ReadInt32(151680) Then
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(532760), CType(EmbeddedData.ReadInt32(151684), MsgBoxStyle), SessionSettings.Value)
                DialogHost.EndSession()
            Else
                affected = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(532847), CType(EmbeddedData.ReadInt32(151688), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(151692), "", Nothing, "", DefaultOptions.Values)
                _storedLevel = EmbeddedData.ReadInt32(151696)
            End If
            ' The comparison is strict, so equal levels skip the whole upgrade block and the wait
            ' form is never shown.
            If _storedLevel < _targetLevel Then
                JuniperHolder.ShowWait(ownerForm, ColumnTypeCatalog.FromHandle(UsedTypeFourHandles.TypeHandleOfUsedTypeFour()), EmbeddedData.ReadInt32(151700) <> 0, EmbeddedData.ReadInt32(151704) <> 0, EmbeddedData.ReadInt32(151708) <> 0)
                waitShown = True
                ProtectedInstanceHolder050.SetCaption(Sorrel.GetDefault(), ResourceStrings2.GetString2(532930))
                InstanceHolder912.Run(Sorrel.GetDefault(), ResourceStrings2.GetString2(532985))
                ' Both levels are formatted into the update's texts; with a stored level of 3 and
                ' a target of 5, both numbers appear in the description.
                updated = DataAccess2.RunUpdate(CType(EmbeddedData.ReadInt32(151712), CommandKind.ImportMode), NickelHolder.Join(ResourceStrings2.GetString2(533038), InstanceHolder02.Format(_storedLevel)), "", EmbeddedData.ReadInt32(151716) <> 0, EmbeddedData.ReadInt32(151720), SharedHolder432.Join(ResourceStrings2.GetString2(533075), InstanceHolder02.Format(_storedLevel), ResourceStrings2.GetString2(533126), InstanceHolder02.Format(_targetLevel)), UpdateContext.Settings.Current)
                If If(updated, 1, 0) = EmbeddedData.ReadInt32(151724) Then
                    MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(533131), CType(EmbeddedData.ReadInt32(151728), MsgBoxStyle), SessionSettings.Value)
                    DialogHost.EndSession()
                End If
                ' Runs again with the same string that was set as the caption before the update.
                InstanceHolder912.Run(Sorrel.GetDefault(), ResourceStrings2.GetString2(532930))
                ' _storedLevel is not refreshed after the update, so these checks still
                ' receive the pre-upgrade level.
                If If(RunStartupChecks(_storedLevel), 1, 0) = EmbeddedData.ReadInt32(151732) Then
                    MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(533329), CType(EmbeddedData.ReadInt32(151736), MsgBoxStyle), SessionSettings.Value)
                    DialogHost.EndSession()
                End If
                ' This check receives both the stored and target levels, unlike the other checks,
                ' which receive one value or none.
                If If(CheckRangeWithDialog(_storedLevel, _targetLevel), 1, 0) = EmbeddedData.ReadInt32(151740) Then
                    MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(533392), CType(EmbeddedData.ReadInt32(151744), MsgBoxStyle), SessionSettings.Value)
                    DialogHost.EndSession()
                End If
                ' withChecks also gates these final checks, as it does the early RunSiteChecks path.
                If withChecks Then
                    If If(RunChecks(), 1, 0) = EmbeddedData.ReadInt32(151748) Then
                        MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(533465), CType(EmbeddedData.ReadInt32(151752), MsgBoxStyle), SessionSettings.Value)
                        DialogHost.EndSession()
                    End If
                End If
                ' Cleared before the normal close, so an exception raised by CloseWait itself does
                ' not trigger a second close in the Catch block.
                waitShown = False
                SharedHolder5.CloseWait(EmbeddedData.ReadInt32(151756) <> 0)
            End If
        Catch ex As Exception
            If waitShown Then
                SharedHolder5.CloseWait(EmbeddedData.ReadInt32(151756) <> 0)
            End If
            ' The exception description is joined to a fixed prefix, and the method then returns a
            ' value read from its own embedded entry, separate from the one used for the normal
            ' return.
            MessageBoxHelper.ShowMessage(NickelHolder.Join(ResourceStrings2.GetString2(533542), InstanceHolder403.Describe(ex)), CType(EmbeddedData.ReadInt32(151760), MsgBoxStyle), SessionSettings.Value)
            Return EmbeddedData.ReadInt32(151764) <> 0
        End Try
        Return EmbeddedData.ReadInt32(151768) <> 0
    End Function

End Class
