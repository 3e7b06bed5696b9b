Partial Public NotInheritable Class ControlSamplesForm
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents DeleteRecordMenuItem As ToolStripMenuItem
    Friend NameTextEdit As DevExpress.XtraEditors.TextEdit
    Friend NumberTextBox As DevExpress.XtraEditors.TextEdit
    Friend SelectionEdit As DevExpress.XtraEditors.RadioGroup
    Friend ValueEdit As DevExpress.XtraEditors.DateEdit
    Friend DetailGridView As DevExpress.XtraGrid.Views.Grid.GridView
    Private _recordId As Integer
    Private _recordTitle As String

    Private Sub OnRefreshClick(sender As Object, e As EventArgs)
        TypeHolder132.Invoke(ValueEdit, ThistleHolder.Apply())
    End Sub

    Private Sub OnCloseClick(sender As Object, e As EventArgs)
        SharedHolder042.Invoke(Me)
    End Sub

    Private Sub OnSaveClick(sender As Object, e As EventArgs)
        Dim table As DataTable
        Dim secondValue As Integer
        Dim affectedRows As Integer
        Dim firstValue As Integer
        Dim commands As String()
        Dim cellText As String
        Dim parts As String()
        Dim enteredText As String = TypeHolder78.Invoke(ReaderHost.Invoke(NumberTextBox), ResourceStrings2.GetString2(35428), "")
        Dim selectedValue As String = DefaultHolder55.Apply(StreamPoolHost.Invoke(SelectionEdit))
        If SharedHolder048.Apply(enteredText, "", EmbeddedData.ReadInt32(12228) <> 0) = EmbeddedData.ReadInt32(12232) Then
            MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(57464), CType(EmbeddedData.ReadInt32(12236), MsgBoxStyle), SessionSettings.Value)
            FjordHolder.Invoke(NumberTextBox)
        ElseIf SharedHolder048.Apply(selectedValue, "", EmbeddedData.ReadInt32(12240) <> 0) = EmbeddedData.ReadInt32(12244) Then
            MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(53985), CType(EmbeddedData.ReadInt32(12248), MsgBoxStyle), SessionSettings.Value)
            FjordHolder.Invoke(SelectionEdit)
        Else
            table = AppStartup.QueryTable(DefaultHolder55.Apply(InstanceHolder162.Apply(NickelHolder.Apply(NickelHolder.Apply(NickelHolder.Apply(NickelHolder.Apply(ResourceStrings2.GetString2(57519), enteredText), ResourceStrings2.GetString2(57622)), _recordTitle), ResourceStrings2.GetString2(35428)), SharedHolder051.Map(If(_recordId < EmbeddedData.ReadInt32(12252), 1, 0) = EmbeddedData.ReadInt32(12256), NickelHolder.Apply(ResourceStrings2.GetString2(57655), InstanceHolder02.Apply(_recordId)), ""))), CType(EmbeddedData.ReadInt32(12260), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(12264))
            If SharedHolder048.Apply(selectedValue, ResourceStrings2.GetString2(56953), EmbeddedData.ReadInt32(12268) <> 0) = EmbeddedData.ReadInt32(12272) And RowCounter.Invoke(DetailGridView) < EmbeddedData.ReadInt32(12276) Then
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(57684), CType(EmbeddedData.ReadInt32(12280), MsgBoxStyle), SessionSettings.Value)
            ElseIf PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(table)) > EmbeddedData.ReadInt32(12284) Then
                MessageBoxHelper.ShowMessage(NickelHolder.Apply(ReaderHost.Invoke(NumberTextBox), ResourceStrings2.GetString2(57769)), CType(EmbeddedData.ReadInt32(12288), MsgBoxStyle), SessionSettings.Value)
            Else
                If If(_recordId < EmbeddedData.ReadInt32(12292), 1, 0) = EmbeddedData.ReadInt32(12296) Then
                    affectedRows = AppStartup.ExecuteCommand(SharedHolder432.Apply(ResourceStrings2.GetString2(57822), TypeHolder78.Invoke(ReaderHost.Invoke(NumberTextBox), ResourceStrings2.GetString2(35428), ""), ResourceStrings2.GetString2(40374), InstanceHolder02.Apply(_recordId)), CType(EmbeddedData.ReadInt32(12300), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(12304), "", Nothing, "", DefaultOptions.Value)
                Else
                    table = AppStartup.QueryTable(ResourceStrings2.GetString2(57907), CType(EmbeddedData.ReadInt32(12308), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(12312))
                    If PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(table)) > EmbeddedData.ReadInt32(12316) Then
                        firstValue = InstanceHolder402.Apply(PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(table), EmbeddedData.ReadInt32(12320)), ResourceStrings2.GetString2(20649))))
                    Else
                        firstValue = EmbeddedData.ReadInt32(12324)
                    End If
                    table = AppStartup.QueryTable(TextFormatter.Apply(ResourceStrings2.GetString2(58028), _recordTitle, ResourceStrings2.GetString2(35428)), CType(EmbeddedData.ReadInt32(12328), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(12332))
                    If PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(table)) > EmbeddedData.ReadInt32(12336) Then
                        secondValue = InstanceHolder402.Apply(PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(table), EmbeddedData.ReadInt32(12340)), ResourceStrings2.GetString2(54786))))
                    Else
                        secondValue = EmbeddedData.ReadInt32(12344)
                    End If
                    parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(12348))
                    parts(EmbeddedData.ReadInt32(12352)) = ResourceStrings2.GetString2(58182)
                    parts(EmbeddedData.ReadInt32(12356)) = InstanceHolder02.Apply(firstValue)
                    parts(EmbeddedData.ReadInt32(12360)) = ResourceStrings2.GetString2(36914)
                    parts(EmbeddedData.ReadInt32(12364)) = InstanceHolder02.Apply(secondValue)
                    parts(EmbeddedData.ReadInt32(12368)) = ResourceStrings2.GetString2(42852)
                    parts(EmbeddedData.ReadInt32(12372)) = _recordTitle
                    parts(EmbeddedData.ReadInt32(12376)) = ResourceStrings2.GetString2(40244)
                    parts(EmbeddedData.ReadInt32(12380)) = selectedValue
                    parts(EmbeddedData.ReadInt32(12384)) = ResourceStrings2.GetString2(40244)
                    parts(EmbeddedData.ReadInt32(12388)) = enteredText
                    parts(EmbeddedData.ReadInt32(12392)) = ResourceStrings2.GetString2(18070)
                    affectedRows = AppStartup.ExecuteCommand(Cobalt.Apply(parts), CType(EmbeddedData.ReadInt32(12396), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(12400), "", Nothing, "", DefaultOptions.Value)
                End If
                If affectedRows < EmbeddedData.ReadInt32(12404) Then
                    MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(12408), MsgBoxStyle), SessionSettings.Value)
                Else
                    If SharedHolder048.Apply(selectedValue, ResourceStrings2.GetString2(56953), EmbeddedData.ReadInt32(12412) <> 0) = EmbeddedData.ReadInt32(12416) And _recordId < EmbeddedData.ReadInt32(12420) Then
                        commands = StringArrayFactory.CreateArray(RowCounter.Invoke(DetailGridView) + EmbeddedData.ReadInt32(12424) + EmbeddedData.ReadInt32(12428))
                        For rowIndex As Integer = EmbeddedData.ReadInt32(12432) To RowCounter.Invoke(DetailGridView) - EmbeddedData.ReadInt32(12436) Step EmbeddedData.ReadInt32(12480)
                            cellText = TypeHolder78.Invoke(PhotoHolder080.Invoke(NettleHolder.Invoke(DetailGridView, rowIndex, ResourceStrings2.GetString2(20632))), ResourceStrings2.GetString2(35428), "")
                            parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(12440))
                            parts(EmbeddedData.ReadInt32(12444)) = ResourceStrings2.GetString2(58350)
                            parts(EmbeddedData.ReadInt32(12448)) = InstanceHolder02.Apply(firstValue)
                            parts(EmbeddedData.ReadInt32(12452)) = ResourceStrings2.GetString2(58490)
                            parts(EmbeddedData.ReadInt32(12456)) = cellText
                            parts(EmbeddedData.ReadInt32(12460)) = ResourceStrings2.GetString2(58521)
                            parts(EmbeddedData.ReadInt32(12464)) = InstanceHolder02.Apply(firstValue)
                            parts(EmbeddedData.ReadInt32(12468)) = ResourceStrings2.GetString2(42852)
                            parts(EmbeddedData.ReadInt32(12472)) = cellText
                            parts(EmbeddedData.ReadInt32(12476)) = ResourceStrings2.GetString2(18070)
                            commands(rowIndex) = Cobalt.Apply(parts)
                        Next
                        affectedRows = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(12484), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(12488), "", Nothing, ResourceStrings2.GetString2(58659), commands)
                    End If
                    SharedInstanceHolder053.Invoke(Me, CType(EmbeddedData.ReadInt32(12492), DialogResult))
                    SharedHolder042.Invoke(Me)
                End If
            End If
        End If
    End Sub
End Class
