Partial Public NotInheritable Class DataEntryForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnGridRowValidate(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)
        Dim ngayq As String = Nothing
        Dim ngayqsql As String = Nothing
        Dim commandResult As Integer
        Dim j As Integer
        Try
            ngayqsql = TypeHolder78.Invoke(PhotoHolder080.Invoke(ProtectedInstanceHolder026.Invoke(BandedGridView1, StringTable.GetString2(26695))), StringTable.GetString2(35428), "")
            ngayq = TypeHolder78.Invoke(PhotoHolder080.Invoke(ProtectedInstanceHolder026.Invoke(BandedGridView1, StringTable.GetString2(20632))), StringTable.GetString2(35428), "")
            If SharedHolder048.Apply(ngayqsql, "", EmbeddedData.ReadInt32(8980) <> 0) = EmbeddedData.ReadInt32(8984) Then
                SharedHolder128.Invoke(e, StringTable.GetString2(41656))
                InstanceHolder303.Invoke(e, EmbeddedData.ReadInt32(8988) <> 0)
            Else
                For j = EmbeddedData.ReadInt32(8992) To RowCounter.Invoke(BandedGridView1) - EmbeddedData.ReadInt32(8996) Step EmbeddedData.ReadInt32(9032)
                    If SharedHolder048.Apply(ProtectedInstanceHolder066.Invoke(PhotoHolder080.Invoke(NettleHolder.Invoke(BandedGridView1, j, StringTable.GetString2(26695)))), ProtectedInstanceHolder066.Invoke(ngayqsql), EmbeddedData.ReadInt32(9000) <> 0) = EmbeddedData.ReadInt32(9004) And (If(SharedHolder048.Apply(PhotoHolder080.Invoke(NettleHolder.Invoke(BandedGridView1, InstanceHolder772.Invoke(e), StringTable.GetString2(20649))), PhotoHolder080.Invoke(NettleHolder.Invoke(BandedGridView1, j, StringTable.GetString2(20649))), EmbeddedData.ReadInt32(9008) <> 0) = EmbeddedData.ReadInt32(9012), 1, 0) = EmbeddedData.ReadInt32(9016) Or SharedHolder048.Apply(PhotoHolder080.Invoke(NettleHolder.Invoke(BandedGridView1, j, StringTable.GetString2(20649))), "", EmbeddedData.ReadInt32(9020) <> 0) = EmbeddedData.ReadInt32(9024)) Then
                        SharedHolder128.Invoke(e, NickelHolder.Apply(PhotoHolder080.Invoke(NettleHolder.Invoke(BandedGridView1, InstanceHolder772.Invoke(e), StringTable.GetString2(26695))), StringTable.GetString2(41719)))
                        InstanceHolder303.Invoke(e, EmbeddedData.ReadInt32(9028) <> 0)
                        Exit Sub
                    End If
                Next
                If InstanceHolder772.Invoke(e) = EmbeddedData.ReadInt32(9036) Then
                    Dim parts() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(9040))
                    parts(EmbeddedData.ReadInt32(9044)) = StringTable.GetString2(41786)
                    parts(EmbeddedData.ReadInt32(9048)) = ngayqsql
                    parts(EmbeddedData.ReadInt32(9052)) = StringTable.GetString2(40244)
                    parts(EmbeddedData.ReadInt32(9056)) = ngayq
                    parts(EmbeddedData.ReadInt32(9060)) = StringTable.GetString2(18070)
                    commandResult = AppStartup.ExecuteCommand(Cobalt.Apply(parts), CType(EmbeddedData.ReadInt32(9064), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(9068), "", Nothing, "", DefaultOptions.Value)
                    If commandResult < EmbeddedData.ReadInt32(9072) Then
                        Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(40251), CType(EmbeddedData.ReadInt32(9076), MsgBoxStyle), SessionSettings.Value)
                    Else
                        SessionTokens.Invoke(BandedGridView1, InstanceHolder772.Invoke(e), StringTable.GetString2(20649), commandResult)
                    End If
                Else
                    commandResult = AppStartup.ExecuteCommand(DefaultHolder55.Apply(InstanceHolder162.Apply(InstanceHolder162.Apply(InstanceHolder162.Apply(InstanceHolder162.Apply(InstanceHolder162.Apply(InstanceHolder162.Apply(InstanceHolder162.Apply(StringTable.GetString2(41909), SharedHolder051.Map(PopoverHost.Apply(ProtectedInstanceHolder026.Invoke(BandedGridView1, StringTable.GetString2(21693)), EmbeddedData.ReadInt32(9080) <> 0, EmbeddedData.ReadInt32(9084) <> 0), EmbeddedData.ReadInt32(9088), EmbeddedData.ReadInt32(9092))), StringTable.GetString2(41990)), ngayqsql), StringTable.GetString2(42007)), ngayq), StringTable.GetString2(40374)), PhotoHolder080.Invoke(ProtectedInstanceHolder026.Invoke(BandedGridView1, StringTable.GetString2(20649))))), CType(EmbeddedData.ReadInt32(9096), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(9100), "", Nothing, "", DefaultOptions.Value)
                    If commandResult < EmbeddedData.ReadInt32(9104) Then
                        Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(40251), CType(EmbeddedData.ReadInt32(9108), MsgBoxStyle), SessionSettings.Value)
                    End If
                End If
            End If
        Catch ex As Exception
            ExceptionReporter.ReportGridError(ex, Me, sender, e, ngayq, ngayqsql, commandResult, j)
            Throw
        End Try
    End Sub

    Private Sub OnExportClick2(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If SiteNoteSync.SyncMasterData(CType(EmbeddedData.ReadInt32(9112), SiteNoteSync.Severity)) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(42032), CType(EmbeddedData.ReadInt32(9116), MsgBoxStyle), SessionSettings.Value)
                InstanceHolder013.Invoke(GridControl1, LoadStatusTable(CType(EmbeddedData.ReadInt32(9120), SiteNoteSync.Severity)))
            End If
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Function LoadStatusTable(ByVal severity As SiteNoteSync.Severity) As DataTable
        Dim dt As DataTable = Nothing
        Dim re As DataTable = Nothing
        Try
            dt = AppStartup.QueryTable(TextFormatter.Apply(StringTable.GetString2(42073), InstanceHolder02.Apply(CInt(severity)), StringTable.GetString2(42176)), CType(EmbeddedData.ReadInt32(9124), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(9128))
            re = dt
            Return re
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, Me, severity, dt, re)
            Throw
        End Try
    End Function

    Private Sub OnRefreshClick(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If SiteNoteSync.SyncMasterData(CType(EmbeddedData.ReadInt32(9132), SiteNoteSync.Severity)) Then
                Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(42032), CType(EmbeddedData.ReadInt32(9136), MsgBoxStyle), SessionSettings.Value)
                InstanceHolder013.Invoke(GridControl2, LoadStatusTable(CType(EmbeddedData.ReadInt32(9140), SiteNoteSync.Severity)))
            End If
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub OnOpenFileClick(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If If(SharedHolder048.Apply(ReaderHost.Invoke(FilePathEdit), "", EmbeddedData.ReadInt32(9144) <> 0) = EmbeddedData.ReadInt32(9148), 1, 0) = EmbeddedData.ReadInt32(9152) Then
                Dim docfile As Process = ProcessStarter.Apply(StringTable.GetString2(42203), DefaultHolder06.Apply(StringTable.GetString2(42228), ReaderHost.Invoke(FilePathEdit)))
            End If
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub OnShowSettingsClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim frm As ActivationForm = Nothing
        Try
            frm = New ActivationForm
            Dim dlr As DialogResult = Falcon.Invoke(frm)
        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, Me, sender, e, frm)
            Throw
        End Try
    End Sub

    Private Sub OnChangePasswordClick(ByVal sender As Object, ByVal e As EventArgs)
        Dim frm As EntryDialog2 = Nothing
        Dim i As Integer
        Try
            frm = New EntryDialog2
            Dim dlr As DialogResult = Falcon.Invoke(frm)
            If CInt(SharedHolder104.Invoke(frm)) = EmbeddedData.ReadInt32(9156) Then
                If SiteNoteSync.ChangeCompanyPassword(ReaderHost.Invoke(CompanyPasswordEdit), ReaderHost.Invoke(frm.NewPasswordEdit)) = True Then
                    i = AppStartup.ExecuteCommand(TextFormatter.Apply(StringTable.GetString2(42251), MessageShower.ReplaceText(ReaderHost.Invoke(frm.NewPasswordEdit), StringTable.GetString2(37375)), StringTable.GetString2(35428)), CType(EmbeddedData.ReadInt32(9160), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(9164), "", Nothing, "", DefaultOptions.Value)
                    If If(i < EmbeddedData.ReadInt32(9168), 1, 0) = EmbeddedData.ReadInt32(9172) Then
                        Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(42330), CType(EmbeddedData.ReadInt32(9176), MsgBoxStyle), SessionSettings.Value)
                        Orbit.Invoke(CompanyPasswordEdit, ReaderHost.Invoke(frm.NewPasswordEdit))
                        ExportContext.AuthCredentials.LoginCredentials.CompanyPassword = ReaderHost.Invoke(frm.NewPasswordEdit)
                    Else
                        Dim result As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString2(42407), CType(EmbeddedData.ReadInt32(9180), MsgBoxStyle), SessionSettings.Value)
                    End If
                End If
            End If
        Catch ex As Exception
            ExceptionReporter.ReportAddEntryError(ex, Me, sender, e, frm, i)
            Throw
        End Try
    End Sub

End Class
