Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSpreadsheet.Commands
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraTab
Imports DRAVATRA_Helper
Partial Public NotInheritable Class DataEntryForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnFormLoad2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            SharedHolder042.Invoke(Me)
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub OnCellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
        Dim bPassConfig As Boolean
        Try
            bPassConfig = PhotoHolder073.Map(ProtectedInstanceHolder026.Invoke(CellGridView, ResourceStrings2.GetString2(29049)))
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, bPassConfig)
            Throw
        End Try
    End Sub

    Private Sub OnFormShown(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            SharedHolder042.Invoke(Me)
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub ShowConfirmation(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(38432), CType(EmbeddedData.ReadInt32(8604), MsgBoxStyle), SessionSettings.Value) <> EmbeddedData.ReadInt32(8608) Then
                PageScraper.ShowTrayNotification(EmbeddedData.ReadInt32(8612) <> 0, EmbeddedData.ReadInt32(8616) <> 0, ResourceStrings2.GetString2(15073), Nothing, ResourceStrings2.GetString2(22764), ResourceStrings2.GetString2(21255), EmbeddedData.ReadInt32(8620) <> 0)
            End If
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub OnCancelRequested(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(38726), CType(EmbeddedData.ReadInt32(8624), MsgBoxStyle), SessionSettings.Value) <> EmbeddedData.ReadInt32(8628) Then
                ValidateUserData()
            End If
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub OnTabPageChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraTab.TabPageChangingEventArgs)
        Dim tbl As DataTable, Query As String
        Try
            Dim pageName As String = SharedInstanceHolder040.Invoke(InstanceHolder752.Invoke(e))
            If SharedHolder048.Map(pageName, SharedInstanceHolder040.Invoke(GeneralTabPage), EmbeddedData.ReadInt32(8632) <> 0) = EmbeddedData.ReadInt32(8636) Then
                SplitterRatios.Invoke(KeyEditor, EmbeddedData.ReadInt32(8640))
            ElseIf SharedHolder048.Map(pageName, SharedInstanceHolder040.Invoke(ListTabPage), EmbeddedData.ReadInt32(8644) <> 0) = EmbeddedData.ReadInt32(8648) Then
                Query = ResourceStrings2.GetString2(39206)
                tbl = AppStartup.QueryTable(Query, CType(EmbeddedData.ReadInt32(8652), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(8656))
                InstanceHolder013.Invoke(ListGridControl, tbl)
            ElseIf SharedHolder048.Map(pageName, SharedInstanceHolder040.Invoke(StatusTabPage), EmbeddedData.ReadInt32(8660) <> 0) = EmbeddedData.ReadInt32(8664) Then
                InstanceHolder013.Invoke(PendingGridControl, LoadStatusTable(CType(EmbeddedData.ReadInt32(8668), SiteNoteSync.Severity)))
                InstanceHolder013.Invoke(CompletedGridControl, LoadStatusTable(CType(EmbeddedData.ReadInt32(8672), SiteNoteSync.Severity)))
            ElseIf SharedHolder048.Map(pageName, SharedInstanceHolder040.Invoke(LookupTabPage), EmbeddedData.ReadInt32(8676) <> 0) = EmbeddedData.ReadInt32(8680) Then
                LoadLookupTables()
            ElseIf SharedHolder048.Map(pageName, SharedInstanceHolder040.Invoke(ReportTabPage), EmbeddedData.ReadInt32(8684) <> 0) = EmbeddedData.ReadInt32(8688) Then
                LoadReportData()
                If DataAccess2.HasAccess(ExportContext.AuthCredentials.ReportAccess) Or CommandKind.IsAdministrator() Then
                    ProtectedHolder125.SetVisible(ReportPanel, EmbeddedData.ReadInt32(8692) <> 0)
                End If
            End If
        Catch ex As Exception
            ErrorReporter.ReportError(ex, Me, sender, e, tbl, Query)
            Throw
        End Try
    End Sub

    Private Sub LoadLookupTables()
        Dim tblLookup As DataTable, tblList As DataTable
        Try
            tblList = AppStartup.QueryTable(ResourceStrings2.GetString2(39311), CType(EmbeddedData.ReadInt32(8696), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(8700))
            tblLookup = AppStartup.QueryTable(ResourceStrings2.GetString2(39801), CType(EmbeddedData.ReadInt32(8704), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(8708))
            Cedar.Invoke(LookupEdit, tblLookup)
            InstanceHolder013.Invoke(LookupGridControl, tblList)
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, tblLookup, tblList)
            Throw
        End Try
    End Sub

    Private Sub LoadDetailRows(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim tbl As DataTable, Query As String
        Try
            Query = TextFormatter.Map(ResourceStrings2.GetString2(39852), Replace(InstanceHolder02.Map(LightHost.Invoke(KeyEditor)), "'", "''"), ResourceStrings2.GetString2(39986))
            tbl = AppStartup.QueryTable(Query, CType(EmbeddedData.ReadInt32(8712), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(8716))
            InstanceHolder013.Invoke(DetailGridControl, tbl)
        Catch ex As Exception
            ErrorReporter.ReportError(ex, Me, sender, e, tbl, Query)
            Throw
        End Try
    End Sub

    Private Sub OnValidateRow(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.ValidateRowEventArgs)
        Dim MaSanPham As String
        Dim result As Integer, i As Integer
        Try
            MaSanPham = PhotoHolder080.Invoke(ProtectedInstanceHolder026.Invoke(DetailGridView, ResourceStrings2.GetString2(20632)))
            For i = EmbeddedData.ReadInt32(8720) To RowCounter.Invoke(DetailGridView) - EmbeddedData.ReadInt32(8724) Step EmbeddedData.ReadInt32(8760)
                If (SharedHolder048.Map(ProtectedInstanceHolder066.Invoke(PhotoHolder080.Invoke(NettleHolder.Invoke(DetailGridView, i, ResourceStrings2.GetString2(20632)))), ProtectedInstanceHolder066.Invoke(MaSanPham), EmbeddedData.ReadInt32(8728) <> 0) = EmbeddedData.ReadInt32(8732)) And ((If(SharedHolder048.Map(PhotoHolder080.Invoke(NettleHolder.Invoke(DetailGridView, InstanceHolder772.Invoke(e), ResourceStrings2.GetString2(20649))), PhotoHolder080.Invoke(NettleHolder.Invoke(DetailGridView, i, ResourceStrings2.GetString2(20649))), EmbeddedData.ReadInt32(8736) <> 0) = EmbeddedData.ReadInt32(8740), 1, 0) = EmbeddedData.ReadInt32(8744)) Or (SharedHolder048.Map(PhotoHolder080.Invoke(NettleHolder.Invoke(DetailGridView, i, ResourceStrings2.GetString2(20649))), "", EmbeddedData.ReadInt32(8748) <> 0) = EmbeddedData.ReadInt32(8752))) Then
                    SharedHolder128.Invoke(e, NickelHolder.Map(PhotoHolder080.Invoke(NettleHolder.Invoke(DetailGridView, InstanceHolder772.Invoke(e), ResourceStrings2.GetString2(20632))), ResourceStrings2.GetString2(40045)))
                    InstanceHolder303.Invoke(e, EmbeddedData.ReadInt32(8756) <> 0)
                    Return
                End If
            Next

            If InstanceHolder772.Invoke(e) = EmbeddedData.ReadInt32(8764) Then
                Dim parts As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(8768))
                parts(EmbeddedData.ReadInt32(8772)) = ResourceStrings2.GetString2(40112)
                parts(EmbeddedData.ReadInt32(8776)) = Replace(MaSanPham, "'", "''")
                parts(EmbeddedData.ReadInt32(8780)) = ResourceStrings2.GetString2(40244)
                parts(EmbeddedData.ReadInt32(8784)) = Replace(InstanceHolder02.Map(LightHost.Invoke(KeyEditor)), "'", "''")
                parts(EmbeddedData.ReadInt32(8788)) = ResourceStrings2.GetString2(18070)
                result = AppStartup.ExecuteCommand(Cobalt.Map(parts), CType(EmbeddedData.ReadInt32(8792), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(8796), "", Nothing, "", DefaultOptions.Value)
                If result < EmbeddedData.ReadInt32(8800) Then
                    MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(8804), MsgBoxStyle), SessionSettings.Value)
                Else
                    SessionTokens.Invoke(DetailGridView, InstanceHolder772.Invoke(e), ResourceStrings2.GetString2(20649), result)
                    SessionTokens.Invoke(DetailGridView, InstanceHolder772.Invoke(e), ResourceStrings2.GetString2(26003), EmbeddedData.ReadInt32(8808) <> 0)
                End If
            Else
                If PopoverHost.Map(ProtectedInstanceHolder026.Invoke(DetailGridView, ResourceStrings2.GetString2(26003)), EmbeddedData.ReadInt32(8812) <> 0, EmbeddedData.ReadInt32(8816) <> 0) Then
                    result = AppStartup.ExecuteCommand(DefaultHolder55.Map(
                        InstanceHolder162.Map(
                            InstanceHolder162.Map(
                                InstanceHolder162.Map(
                                    InstanceHolder162.Map(
                                        InstanceHolder162.Map(ResourceStrings2.GetString2(40282), SharedHolder051.Map(PopoverHost.Map(ProtectedInstanceHolder026.Invoke(DetailGridView, ResourceStrings2.GetString2(21693)), EmbeddedData.ReadInt32(8820) <> 0, EmbeddedData.ReadInt32(8824) <> 0), EmbeddedData.ReadInt32(8828), EmbeddedData.ReadInt32(8832))),
                                        ResourceStrings2.GetString2(40351)),
                                    Replace(PhotoHolder080.Invoke(ProtectedInstanceHolder026.Invoke(DetailGridView, ResourceStrings2.GetString2(20632))), "'", "''")),
                                ResourceStrings2.GetString2(40374)),
                            Replace(PhotoHolder080.Invoke(ProtectedInstanceHolder026.Invoke(DetailGridView, ResourceStrings2.GetString2(20649))), "'", "''"))),
                        CType(EmbeddedData.ReadInt32(8836), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(8840), "", Nothing, "", DefaultOptions.Value)
                    If result < EmbeddedData.ReadInt32(8844) Then
                        MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(8848), MsgBoxStyle), SessionSettings.Value)
                    End If
                Else
                    MessageBoxHelper.ShowMessage(NickelHolder.Map(PhotoHolder080.Invoke(ProtectedInstanceHolder026.Invoke(DetailGridView, ResourceStrings2.GetString2(20632))), ResourceStrings2.GetString2(40397)), CType(EmbeddedData.ReadInt32(8852), MsgBoxStyle), SessionSettings.Value)
                End If
            End If
        Catch ex As Exception
            ErrorReporter.ReportRowError(ex, Me, sender, e, MaSanPham, result, i)
            Throw
        End Try
    End Sub

End Class
