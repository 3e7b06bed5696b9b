' Runs each time the wizard step changes. It shows the group box for the current step and picks
' that step's work by matching the group's caption against a set of labels. It fills the step's
' grids and lists from database queries, and it sets the navigation buttons. The check step stores
' _isReady, _errorMessage and _databaseName. The confirm step later passes these to
' SiteNoteSync.DeleteCompanySites, so the check step must run before confirm for the confirm step
' to act on current values. The select and source steps may call OnNextClick on their own when a
' query returns a stored row count.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Base

Partial Public NotInheritable Class ImportForm
    Inherits XtraForm

    ''' <summary>
    ''' Handles a change of stepSpinEdit. The spin value selects the entry in _groupControls. When
    ''' the value is zero, nothing in the form changes.
    ''' </summary>
    Private Sub OnStepChanged(sender As Object, e As EventArgs)
        Dim table As DataTable
        Dim affected As Integer
        Dim detailTable As DataTable
        Dim isValid As Boolean
        Dim message As String
        If stepSpinEdit.Value = 0 Then
        Else
            backButton.Enabled = EmbeddedData.ReadInt32(29352) <> 0
            If stepSpinEdit.Value > 1 Then backButton.Enabled = EmbeddedData.ReadInt32(29360) <> 0
            ' Hides every group first, so that only the group for the current step can be left
            ' visible. The spin value must be a key that exists in _groupControls.
            For Each entry As KeyValuePair(Of Integer, GroupControl) In _groupControls
                Dim group As GroupControl = entry.Value
                group.Visible = EmbeddedData.ReadInt32(29364) <> 0
            Next
            _groupControls(CInt(stepSpinEdit.Value)).Visible = EmbeddedData.ReadInt32(29368) <> 0
            _groupControls(CInt(stepSpinEdit.Value)).Left = EmbeddedData.ReadInt32(29372)
            _groupControls(CInt(stepSpinEdit.Value)).Top = EmbeddedData.ReadInt32(29376)
            ' Steps are told apart by caption text, not by number. Renaming one of the compared
            ' labels or group captions sends that step to no branch. If two captions match, the
            ' first branch wins.
            Dim currentStep As String = _groupControls(CInt(stepSpinEdit.Value)).Text
            If currentStep = introStepLabel.Text Then
                nextButton.Enabled = EmbeddedData.ReadInt32(29388) <> 0
            ElseIf currentStep = selectStepLabel.Text Then
                ' When the row count is above the stored limit, a column from every row is joined
                ' into one message and shown, and confirmButton is set.
                table = AppStartup.QueryTable(StringTable.GetString2(134712), CType(EmbeddedData.ReadInt32(29400), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(29404))
                If table.Rows.Count > EmbeddedData.ReadInt32(29408) Then
                    message = ""
                    For rowIndex As Integer = EmbeddedData.ReadInt32(29412) To table.Rows.Count - EmbeddedData.ReadInt32(29416) Step EmbeddedData.ReadInt32(29436)
                        ' Appends the configured column of each row. The separator from
                        ' StringTable is added or left out depending on whether message is still
                        ' empty.
                        message = message & IIf((message = "") = (EmbeddedData.ReadInt32(29428) <> 0), StringTable.GetString2(36914), "") & table.Rows(rowIndex)(EmbeddedData.ReadInt32(29432)).ToString()
                    Next
                    MsgBox(StringTable.GetString2(135248) & message, CType(EmbeddedData.ReadInt32(29440), MsgBoxStyle), SessionSettings.Value)
                    confirmButton.Enabled = EmbeddedData.ReadInt32(29444) <> 0
                End If
                ' When the row count equals the stored value, OnNextClick runs before the grid is
                ' bound. The grid binding and column setup below still run after that call
                ' returns.
                table = AppStartup.QueryTable(StringTable.GetString2(135636), CType(EmbeddedData.ReadInt32(29448), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(29452))
                If table.Rows.Count = EmbeddedData.ReadInt32(29456) Then
                    OnNextClick(sender, e)
                End If
                selectionGridControl.DataSource = table
                AccessChecker.ConfigureGridView(selectionGridView, EmbeddedData.ReadInt32(29460) <> 0, EmbeddedData.ReadInt32(29464) <> 0, EmbeddedData.ReadInt32(29468) <> 0, EmbeddedData.ReadInt32(29472) <> 0, EmbeddedData.ReadInt32(29476) <> 0, StringTable.GetString2(136650), CType(EmbeddedData.ReadInt32(29480), ScrollVisibility))
                ' Edit rights are set per column. The one column whose FieldName matches the
                ' stored name gets one setting, and every other column gets the other.
                For columnIndex As Integer = EmbeddedData.ReadInt32(29484) To selectionGridView.Columns.Count - EmbeddedData.ReadInt32(29488) Step EmbeddedData.ReadInt32(29508)
                    If selectionGridView.Columns(columnIndex).FieldName = StringTable.GetString2(112392) Then
                        selectionGridView.Columns(columnIndex).OptionsColumn.AllowEdit = EmbeddedData.ReadInt32(29500) <> 0
                    Else
                        selectionGridView.Columns(columnIndex).OptionsColumn.AllowEdit = EmbeddedData.ReadInt32(29504) <> 0
                    End If
                Next
            ElseIf currentStep = checkStepLabel.Text Then
                ' All three fields are reset before the query. If the query returns an unexpected
                ' row count, _isReady stays False and both strings stay empty.
                connectionStatusLabel.Font = New Font(connectionStatusLabel.Font, CType(EmbeddedData.ReadInt32(29520), FontStyle))
                _isReady = False
                _errorMessage = ""
                _databaseName = ""
                table = AppStartup.QueryTable(StringTable.GetString2(136794), CType(EmbeddedData.ReadInt32(29524), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(29528))
                ' Only a result with the expected row count is read. Any other count goes to the
                ' failure indicator in the Else branch.
                If table.Rows.Count = EmbeddedData.ReadInt32(29532) Then
                    ' The DBNull checks guard the reads. Where a value is skipped, the field stays
                    ' empty.
                    If (table.Rows(EmbeddedData.ReadInt32(29536))(StringTable.GetString2(136978)) Is DBNull.Value) = (EmbeddedData.ReadInt32(29540) <> 0) Then _errorMessage = table.Rows(EmbeddedData.ReadInt32(29544))(StringTable.GetString2(136978))
                    If (table.Rows(EmbeddedData.ReadInt32(29548))(StringTable.GetString2(137013)) Is DBNull.Value) = (EmbeddedData.ReadInt32(29552) <> 0) Then _databaseName = table.Rows(EmbeddedData.ReadInt32(29556))(StringTable.GetString2(137013))
                    ' _isReady is cleared at the start of this step and set here.
                    If (_errorMessage = "") = (EmbeddedData.ReadInt32(29568) <> 0) And (_databaseName = "") = (EmbeddedData.ReadInt32(29580) <> 0) Then _isReady = EmbeddedData.ReadInt32(29584) <> 0
                    If _isReady Then
                        ' A null date ends the handler here. Both this exit and the one for an old
                        ' date skip the font changes and the update check further down.
                        If table.Rows(EmbeddedData.ReadInt32(29588))(StringTable.GetString2(137034)) Is DBNull.Value Then
                            SetStatusIndicator(connectionStatusPicture, connectionStatusLabel, EmbeddedData.ReadInt32(29592) <> 0, StringTable.GetString2(137075))
                            Exit Sub
                        End If
                        ' Counts the interval between the stored date and Now, using an interval,
                        ' week start and first week that all come from embedded values. A count
                        ' above the stored limit is shown as a problem.
                        If DateDiff(CType(EmbeddedData.ReadInt32(29596), DateInterval), CDate(table.Rows(EmbeddedData.ReadInt32(29600))(StringTable.GetString2(137034))), Now, CType(EmbeddedData.ReadInt32(29604), FirstDayOfWeek), CType(EmbeddedData.ReadInt32(29608), FirstWeekOfYear)) > EmbeddedData.ReadInt32(29612) Then
                            SetStatusIndicator(connectionStatusPicture, connectionStatusLabel, EmbeddedData.ReadInt32(29616) <> 0, StringTable.GetString2(137075))
                            Exit Sub
                        End If
                        ' The success text includes the raw date value from the row.
                        SetStatusIndicator(connectionStatusPicture, connectionStatusLabel, EmbeddedData.ReadInt32(29620) <> 0, StringTable.GetString2(137178) & table.Rows(EmbeddedData.ReadInt32(29624))(StringTable.GetString2(137034)) & StringTable.GetString2(43269))
                    Else
                        SetStatusIndicator(connectionStatusPicture, connectionStatusLabel, EmbeddedData.ReadInt32(29628) <> 0, StringTable.GetString2(137237))
                    End If
                Else
                    SetStatusIndicator(connectionStatusPicture, connectionStatusLabel, EmbeddedData.ReadInt32(29632) <> 0, StringTable.GetString2(137237))
                End If
                ' Runs only when none of the early exits above was taken.
                checkTitleLabel.Font = New Font(checkTitleLabel.Font, CType(EmbeddedData.ReadInt32(29636), FontStyle))
                connectionStatusLabel.Font = New Font(connectionStatusLabel.Font, CType(EmbeddedData.ReadInt32(29640), FontStyle))
                If _isReady Then connectionStatusPicture.Image = AppResources.checkbox_16x16
                ' Visibility is set twice, and the second assignment decides what the user sees.
                versionStatusPicture.Visible = EmbeddedData.ReadInt32(29644) <> 0
                versionStatusPicture.Image = AppResources.checkbox_16x16
                versionStatusPicture.Visible = EmbeddedData.ReadInt32(29648) <> 0
                ' The indicator, backButton and updateLinkLabel change only when the result of
                ' CheckUpdateStatus differs from the stored flag.
                If CheckUpdateStatus() = (EmbeddedData.ReadInt32(29652) <> 0) Then
                Else
                    SetStatusIndicator(updateStatusPicture, updateStatusLabel, EmbeddedData.ReadInt32(29656) <> 0, StringTable.GetString2(137316))
                    backButton.Enabled = EmbeddedData.ReadInt32(29660) <> 0
                    updateLinkLabel.Visible = EmbeddedData.ReadInt32(29664) <> 0
                End If
            ElseIf currentStep = sourceRadioGroup.Text Then
                ' The Tag decides which pair of queries fills the site list and the detail grid.
                If sourceRadioGroup.Tag = StringTable.GetString2(130095) Then
                    table = AppStartup.QueryTable(StringTable.GetString2(137377), CType(EmbeddedData.ReadInt32(29680), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(29684))
                    detailTable = AppStartup.QueryTable(StringTable.GetString2(138601), CType(EmbeddedData.ReadInt32(29688), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(29692))
                Else
                    table = AppStartup.QueryTable(StringTable.GetString2(138781), CType(EmbeddedData.ReadInt32(29696), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(29700))
                    ' overwriteCheckEdit changes only when the row count is above the limit.
                    ' Otherwise it keeps whatever state it had before.
                    If table.Rows.Count > EmbeddedData.ReadInt32(29704) Then overwriteCheckEdit.Enabled = EmbeddedData.ReadInt32(29708) <> 0
                    detailTable = AppStartup.QueryTable(StringTable.GetString2(139319), CType(EmbeddedData.ReadInt32(29712), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(29716))
                End If
                ' The list is cleared before filling, so moving back to this step does not add the
                ' items twice. A row is added only when its tested column meets the emptiness
                ' condition.
                siteListBox.Items.Clear()
                For itemIndex As Integer = EmbeddedData.ReadInt32(29720) To table.Rows.Count - EmbeddedData.ReadInt32(29724) Step EmbeddedData.ReadInt32(29748)
                    If (table.Rows(itemIndex)(EmbeddedData.ReadInt32(29728)).ToString() = "") = (EmbeddedData.ReadInt32(29740) <> 0) Then
                        siteListBox.Items.Add(table.Rows(itemIndex)(EmbeddedData.ReadInt32(29744)))
                    End If
                Next
                detailGridControl.DataSource = detailTable
                AccessChecker.ConfigureGridView(detailGridView, EmbeddedData.ReadInt32(29752) <> 0, EmbeddedData.ReadInt32(29756) <> 0, EmbeddedData.ReadInt32(29760) <> 0, EmbeddedData.ReadInt32(29764) <> 0, EmbeddedData.ReadInt32(29768) <> 0, "", CType(EmbeddedData.ReadInt32(29772), ScrollVisibility))
                ' Unlike the select step, the auto-advance here happens after the detail grid has
                ' been bound.
                If table.Rows.Count = EmbeddedData.ReadInt32(29776) Then
                    OnNextClick(sender, e)
                End If
            ElseIf currentStep = confirmStepLabel.Text Then
                ' _isReady comes from the check step. Depending on how it compares with the stored
                ' flag, the delete and the two commands either run or are skipped completely.
                If _isReady = (EmbeddedData.ReadInt32(29788) <> 0) Then
                Else
                    ' DeleteCompanySites receives the two values that the check step read. A False
                    ' result shows the error and stops before the two commands run.
                    If SiteNoteSync.DeleteCompanySites(_errorMessage, _databaseName) Then
                        affected = AppStartup.ExecuteCommand(StringTable.GetString2(139499), CType(EmbeddedData.ReadInt32(29792), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(29796), "", Nothing, "", DefaultOptions.Value)
                        ' affected keeps the lower of the two commands' counts.
                        affected = Math.Min(affected, AppStartup.ExecuteCommand(StringTable.GetString2(139713), CType(EmbeddedData.ReadInt32(29800), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(29804), "", Nothing, "", DefaultOptions.Value))
                    Else
                        MsgBox(StringTable.GetString2(139873), CType(EmbeddedData.ReadInt32(29808), MsgBoxStyle), SessionSettings.Value)
                        Exit Sub
                    End If
                    If affected < EmbeddedData.ReadInt32(29812) Then
                        MsgBox(StringTable.GetString2(139873), CType(EmbeddedData.ReadInt32(29816), MsgBoxStyle), SessionSettings.Value)
                        Exit Sub
                    End If
                End If
                confirmTitleLabel.Font = New Font(confirmTitleLabel.Font, CType(EmbeddedData.ReadInt32(29820), FontStyle))
                ' The progress panel and button changes happen only when ValidateEntries returns
                ' True. Otherwise the buttons keep their current state.
                isValid = ValidateEntries()
                If isValid Then
                    progressPanel.Visible = EmbeddedData.ReadInt32(29824) <> 0
                    nextButton.Text = StringTable.GetString2(96252)
                    backButton.Visible = EmbeddedData.ReadInt32(29828) <> 0
                    cancelButton.Visible = EmbeddedData.ReadInt32(29832) <> 0
                End If
            ElseIf currentStep = importStepLabel.Text Then
                ' The import step does nothing here except set startButton.
                startButton.Enabled = EmbeddedData.ReadInt32(29844) <> 0
            ElseIf currentStep = finishStepLabel.Text Then
                ' The finish step reuses the same nextButton caption as a successful confirm step.
                backButton.Visible = EmbeddedData.ReadInt32(29856) <> 0
                nextButton.Text = StringTable.GetString2(96252)
                cancelButton.Visible = EmbeddedData.ReadInt32(29860) <> 0
            End If
        End If
    End Sub

End Class
