Partial Public NotInheritable Class DataEntryForm2
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Öğeler"

    Private Sub HandleExportClick(sender As Object, e As EventArgs)
        Dim result As Integer
        Dim commands As String()
        Try

            commands = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(76124))
            Dim condition As Boolean = MessageBoxHelper.ShowMessage(StringTable.GetString2(362174), CType(EmbeddedData.ReadInt32(76128), MsgBoxStyle), SessionSettings.Value) = EmbeddedData.ReadInt32(76132)
            If Not condition Then
                commands(EmbeddedData.ReadInt32(76136)) = NickelHolder.Join(StringTable.GetString2(362237), InstanceHolder02.ToText(_recordId))
                commands(EmbeddedData.ReadInt32(76140)) = NickelHolder.Join(StringTable.GetString2(362322), InstanceHolder02.ToText(_recordId))

                condition = _mode > EmbeddedData.ReadInt32(76144) And SharedHolder048.Compare(_filterText, StringTable.GetString2(131805), EmbeddedData.ReadInt32(76148) <> 0) = EmbeddedData.ReadInt32(76152)
                If condition Then commands(EmbeddedData.ReadInt32(76156)) = NickelHolder.Join(StringTable.GetString2(362397), InstanceHolder02.ToText(_mode))

                result = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(76160), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(76164), "", Nothing, StringTable.GetString2(362500), commands)

                condition = result < EmbeddedData.ReadInt32(76168)
                If condition Then
                    Dim OK As Boolean = SiteNoteSync.SyncWithMobileService(Me, _optionFlags, EmbeddedData.ReadInt32(76172) <> 0)
                    Dim msj As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(362517), CType(EmbeddedData.ReadInt32(76176), MsgBoxStyle), SessionSettings.Value)
                Else
                    Dim msj As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(362542), CType(EmbeddedData.ReadInt32(76180), MsgBoxStyle), SessionSettings.Value)
                    SharedInstanceHolder053.SetDialogResult(Me, CType(EmbeddedData.ReadInt32(76184), DialogResult))
                    SharedHolder042.CloseForm(Me)
                End If
            End If

        Catch ex As Exception
            ExceptionReporter.ReportError(ex, Me, sender, e, result, commands)
            Throw
        End Try
    End Sub


    Private Sub HandleCloseClick(sender As Object, e As EventArgs)
        Try
            SharedHolder042.CloseForm(Me)
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub


    Private Sub HandleOptionChanged(sender As Object, e As EventArgs)
        Dim hata As Exception = Nothing
        Try
            Try

                If SharedHolder83.Matches(StreamPoolHost.GetValue(OptionsEditor), EmbeddedData.ReadInt32(76188), EmbeddedData.ReadInt32(76192) <> 0) Then

                    _optionFlags = InstanceHolder70.Convert2(StreamPoolHost.GetValue(OptionsEditor))

                End If

            Catch x As Exception
                hata = x
            End Try
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, Me, sender, e, hata)
            Throw
        End Try

    End Sub

    Private Sub HandlePrintClick(sender As Object, e As EventArgs)

        Dim result As Integer
        Dim parts As String()

        Try

            Dim condition As Boolean = If(SharedHolder048.Compare(TypeHolder78.GetText(ReaderHost.GetCurrent(MainView), StringTable.GetString2(35428), ""), "", EmbeddedData.ReadInt32(76196) <> 0) = EmbeddedData.ReadInt32(76200), 1, 0) = EmbeddedData.ReadInt32(76204)
            If condition Then

                parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(76208))

                parts(EmbeddedData.ReadInt32(76212)) = StringTable.GetString2(362569)
                parts(EmbeddedData.ReadInt32(76216)) = InstanceHolder02.ToText(_recordId)
                parts(EmbeddedData.ReadInt32(76220)) = StringTable.GetString2(362723)
                parts(EmbeddedData.ReadInt32(76224)) = InstanceHolder02.ToText(ExportContext.AuthCredentials.Current.UserCode)
                parts(EmbeddedData.ReadInt32(76228)) = StringTable.GetString2(42852)
                parts(EmbeddedData.ReadInt32(76232)) = CStr(TypeHolder78.GetText(ReaderHost.GetCurrent(MainView), StringTable.GetString2(35428), "")).Replace("'", "''")
                parts(EmbeddedData.ReadInt32(76236)) = StringTable.GetString2(18070)

                result = AppStartup.ExecuteCommand(Cobalt.Combine(parts), CType(EmbeddedData.ReadInt32(76240), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(76244), "", Nothing, "", DefaultOptions.Value)

                condition = result < EmbeddedData.ReadInt32(76248)
                If condition Then
                    Dim msj As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(362746), CType(EmbeddedData.ReadInt32(76252), MsgBoxStyle), SessionSettings.Value)
                Else
                    LoadDataTable()
                    Orbit.SetText(MainView, "")
                End If

            End If

        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, Me, sender, e, result)
            Throw
        End Try


    End Sub

    Private Sub LoadDataTable()
        Dim dataTable As DataTable = Nothing
        Try
            dataTable = AppStartup.QueryTable(TextFormatter.Concat(StringTable.GetString2(362785), InstanceHolder02.ToText(_recordId), StringTable.GetString2(363107)), CType(EmbeddedData.ReadInt32(76256), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(76260))
            InstanceHolder013.Bind(MainGrid, dataTable)
        Catch ex As Exception
            ExceptionReporter.HandleFormError(ex, Me, dataTable)
            Throw
        End Try
    End Sub

#End Region


#Region "Kontrol"

    Private Sub HandleModeChanged(sender As Object, e As EventArgs)
        Try

            Select Case LightHost.GetIndex(ModeSelector)
                Case 0
                    ProtectedHolder125.SetVisible(FirstEditor, EmbeddedData.ReadInt32(76264) <> 0)
                    ProtectedHolder125.SetVisible(SecondEditor, EmbeddedData.ReadInt32(76268) <> 0)
                Case 1
                    ProtectedHolder125.SetVisible(FirstEditor, EmbeddedData.ReadInt32(76272) <> 0)
                    ProtectedHolder125.SetVisible(SecondEditor, EmbeddedData.ReadInt32(76276) <> 0)
                    SlotHolder072.SetValue(SecondEditor, BrambleHolder.GetValue(FirstEditor))
            End Select

        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try

    End Sub

#End Region

End Class
