Partial Public NotInheritable Class DataEntryForm2
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Öğeler"

    Private Sub HandleExportClick(gnd As Object, e As EventArgs)
        Dim itm As Integer
        Dim FinalAktrmDzyzy As String()
        Try

            FinalAktrmDzyzy = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(76124))
            Dim msjbent As Boolean = MessageBoxHelper.ShowMessage(StringTable.GetString2(362174), CType(EmbeddedData.ReadInt32(76128), MsgBoxStyle), SessionSettings.Value) = EmbeddedData.ReadInt32(76132)
            If Not msjbent Then
                FinalAktrmDzyzy(EmbeddedData.ReadInt32(76136)) = NickelHolder.Join(StringTable.GetString2(362237), InstanceHolder02.ToText(_recordId))
                FinalAktrmDzyzy(EmbeddedData.ReadInt32(76140)) = NickelHolder.Join(StringTable.GetString2(362322), InstanceHolder02.ToText(_recordId))

                msjbent = _mode > EmbeddedData.ReadInt32(76144) And SharedHolder048.Compare(_filterText, StringTable.GetString2(131805), EmbeddedData.ReadInt32(76148) <> 0) = EmbeddedData.ReadInt32(76152)
                If msjbent Then FinalAktrmDzyzy(EmbeddedData.ReadInt32(76156)) = NickelHolder.Join(StringTable.GetString2(362397), InstanceHolder02.ToText(_mode))

                itm = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(76160), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(76164), "", Nothing, StringTable.GetString2(362500), FinalAktrmDzyzy)

                msjbent = itm < EmbeddedData.ReadInt32(76168)
                If msjbent Then
                    Dim OK As Boolean = SiteNoteSync.RunStartupChecks(Me, _optionFlags, EmbeddedData.ReadInt32(76172) <> 0)
                    Dim msj As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(362517), CType(EmbeddedData.ReadInt32(76176), MsgBoxStyle), SessionSettings.Value)
                Else
                    Dim msj As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(362542), CType(EmbeddedData.ReadInt32(76180), MsgBoxStyle), SessionSettings.Value)
                    SharedInstanceHolder053.SetDialogResult(Me, CType(EmbeddedData.ReadInt32(76184), DialogResult))
                    SharedHolder042.CloseForm(Me)
                End If
            End If

        Catch terr As Exception
            ExceptionReporter.ReportError(terr, Me, gnd, e, itm, FinalAktrmDzyzy)
            Throw
        End Try
    End Sub


    Private Sub HandleCloseClick(e As Object, o As EventArgs)
        Try
            SharedHolder042.CloseForm(Me)
        Catch terr As Exception
            ExceptionReporter.LogClosingException(terr, Me, e, o)
            Throw
        End Try
    End Sub


    Private Sub HandleLoad(gnd As Object, e As EventArgs)
        Dim hata As Exception = Nothing
        Try
            Try

                If SharedHolder83.Matches(StreamPoolHost.GetValue(OptionsEditor), EmbeddedData.ReadInt32(76188), EmbeddedData.ReadInt32(76192) <> 0) Then

                    _optionFlags = InstanceHolder70.Convert2(StreamPoolHost.GetValue(OptionsEditor))

                End If

            Catch x As Exception
                hata = x
            End Try
        Catch terr As Exception
            ExceptionReporter.HandleItemClickError(terr, Me, gnd, e, hata)
            Throw
        End Try

    End Sub

    Private Sub HandlePrintClick(e As Object, o As EventArgs)

        Dim itm As Integer
        Dim DstrAktrm As String()

        Try

            Dim msjbent As Boolean = If(SharedHolder048.Compare(TypeHolder78.GetText(ReaderHost.GetCurrent(MainView), StringTable.GetString2(35428), ""), "", EmbeddedData.ReadInt32(76196) <> 0) = EmbeddedData.ReadInt32(76200), 1, 0) = EmbeddedData.ReadInt32(76204)
            If msjbent Then

                DstrAktrm = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(76208))

                DstrAktrm(EmbeddedData.ReadInt32(76212)) = StringTable.GetString2(362569)
                DstrAktrm(EmbeddedData.ReadInt32(76216)) = InstanceHolder02.ToText(_recordId)
                DstrAktrm(EmbeddedData.ReadInt32(76220)) = StringTable.GetString2(362723)
                DstrAktrm(EmbeddedData.ReadInt32(76224)) = InstanceHolder02.ToText(ExportContext.AuthCredentials.Current.UserCode)
                DstrAktrm(EmbeddedData.ReadInt32(76228)) = StringTable.GetString2(42852)
                DstrAktrm(EmbeddedData.ReadInt32(76232)) = CStr(TypeHolder78.GetText(ReaderHost.GetCurrent(MainView), StringTable.GetString2(35428), "")).Replace("'", "''")
                DstrAktrm(EmbeddedData.ReadInt32(76236)) = StringTable.GetString2(18070)

                itm = AppStartup.ExecuteCommand(Cobalt.Combine(DstrAktrm), CType(EmbeddedData.ReadInt32(76240), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(76244), "", Nothing, "", DefaultOptions.Value)

                msjbent = itm < EmbeddedData.ReadInt32(76248)
                If msjbent Then
                    Dim msj As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(362746), CType(EmbeddedData.ReadInt32(76252), MsgBoxStyle), SessionSettings.Value)
                Else
                    LoadDataTable()
                    Orbit.SetText(MainView, "")
                End If

            End If

        Catch terr As Exception
            ExceptionReporter.HandleItemClickError(terr, Me, e, o, itm)
            Throw
        End Try


    End Sub

    Private Sub LoadDataTable()
        Dim dataTable As DataTable = Nothing
        Try
            dataTable = AppStartup.QueryTable(TextFormatter.Format(StringTable.GetString2(362785), InstanceHolder02.ToText(_recordId), StringTable.GetString2(363107)), CType(EmbeddedData.ReadInt32(76256), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(76260))
            InstanceHolder013.Bind(MainGrid, dataTable)
        Catch terr As Exception
            ExceptionReporter.HandleFormError(terr, Me, dataTable)
            Throw
        End Try
    End Sub

#End Region


#Region "Kontrol"

    Private Sub HandleModeChanged(e As Object, o As EventArgs)
        Try

            Select Case LightHost.GetIndex(ModeSelector)
                Case 0
                    ProtectedHolder125.SetAllowClose(FirstEditor, EmbeddedData.ReadInt32(76264) <> 0)
                    ProtectedHolder125.SetAllowClose(SecondEditor, EmbeddedData.ReadInt32(76268) <> 0)
                Case 1
                    ProtectedHolder125.SetAllowClose(FirstEditor, EmbeddedData.ReadInt32(76272) <> 0)
                    ProtectedHolder125.SetAllowClose(SecondEditor, EmbeddedData.ReadInt32(76276) <> 0)
                    SlotHolder072.SetValue(SecondEditor, BrambleHolder.GetValue(FirstEditor))
            End Select

        Catch terr As Exception
            ExceptionReporter.LogClosingException(terr, Me, e, o)
            Throw
        End Try

    End Sub

#End Region

End Class
