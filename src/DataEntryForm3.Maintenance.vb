Imports System.IO
Imports System.Reflection
Imports System.Text

Partial Public NotInheritable Class DataEntryForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnOptionsClick(sender As Object, e As EventArgs)
        Dim dialog As CheckedSelectionDialog = Nothing
        Try
            dialog = New CheckedSelectionDialog(InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetRowValue(SelectionView, ResourceStrings2.GetString2(20649))))
            Falcon.ShowModal(dialog)
            LoadLookupTables()
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, dialog)
            Throw
        End Try
    End Sub

    Private Sub OnShowDialogClick(sender As Object, e As EventArgs)
        Dim dialog As CheckedSelectionDialog = Nothing
        Try
            dialog = New CheckedSelectionDialog(EmbeddedData.ReadInt32(10184))
            Dim result As DialogResult = Falcon.ShowModal(dialog)
            LoadLookupTables()
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, dialog)
            Throw
        End Try
    End Sub

    Private Sub LoadReportData()
        Dim setting As String = Nothing
        Dim table As DataTable = Nothing
        Dim query As String = Nothing
        Try
            query = ResourceStrings2.GetString2(49795)
            setting = DataAccess2.GetSetting(ExportContext.CurrentCode, CType(EmbeddedData.ReadInt32(10188), CommandKind.DbConnection))
            table = AppStartup.QueryTable(query, CType(EmbeddedData.ReadInt32(10192), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(10196))
            InstanceHolder332.SetText(StatusLabel, CommandKind.Describe(setting))
            InstanceHolder332.SetText(SummaryLabel, DefaultHolder55.ToText(InstanceHolder162.Combine(NickelHolder.Concat(PhotoHolder080.Format(SingletonHolder32.GetField(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(10200)), ResourceStrings2.GetString2(50065))), ResourceStrings2.GetString2(50088)), SingletonHolder32.GetField(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(10204)), ResourceStrings2.GetString2(50125)))))
            GasketHolder.SetValue(FirstDateEdit, SharedHolder812.ToNumber(SingletonHolder32.GetField(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(10208)), ResourceStrings2.GetString2(34833))))
            GasketHolder.SetValue(SecondDateEdit, SharedHolder812.ToNumber(SingletonHolder32.GetField(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(10212)), ResourceStrings2.GetString2(34858))))
            query = ResourceStrings2.GetString2(50142)
            table = AppStartup.QueryTable(query, CType(EmbeddedData.ReadInt32(10216), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(10220))
            InstanceHolder013.SetDataSource(ReportGrid, table)
            ProtectedHolder125.SetVisible(ReportGrid, EmbeddedData.ReadInt32(10224) <> 0)
            ProtectedHolder37.SetMultiselect(MainGridView, EmbeddedData.ReadInt32(10228) <> 0)
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, setting, table, query)
            Throw
        End Try
    End Sub

    Private Sub OnConfirmRunClick(sender As Object, e As EventArgs)
        Dim succeeded As Boolean = False
        Try
            Indigo.ShowForm(PathResolver.Resolve(GetType(WaitForm1).TypeHandle), EmbeddedData.ReadInt32(10232) <> 0, EmbeddedData.ReadInt32(10236) <> 0)
            InstanceHolder912.SetDescription(Sorrel.Instance(), ResourceStrings2.GetString2(51502))
            ProtectedInstanceHolder050.SetMessage(Sorrel.Instance(), ResourceStrings2.GetString2(51537))
            If If(DataAccess2.RunImport(CType(EmbeddedData.ReadInt32(10240), CommandKind.ImportMode), TextFormatter.Concat(ResourceStrings2.GetString2(51578), ExportContext.AuthCredentials.UserName, ResourceStrings2.GetString2(43269)), "", EmbeddedData.ReadInt32(10244) <> 0, EmbeddedData.ReadInt32(10248), NickelHolder.Concat(ExportContext.AuthCredentials.UserName, ResourceStrings2.GetString2(51617)), SessionSettings.Value), 1, 0) = EmbeddedData.ReadInt32(10252) Then
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(51672), CType(EmbeddedData.ReadInt32(10256), MsgBoxStyle), SessionSettings.Value)
                succeeded = EmbeddedData.ReadInt32(10260) <> 0
            End If
            SharedHolder5.CloseWaitForm(EmbeddedData.ReadInt32(10264) <> 0)
            If succeeded Then
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(51735), CType(EmbeddedData.ReadInt32(10268), MsgBoxStyle), SessionSettings.Value)
                LoadReportData()
            Else
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(51889), CType(EmbeddedData.ReadInt32(10272), MsgBoxStyle), SessionSettings.Value)
            End If
        Catch ex As Exception
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, succeeded)
            Throw
        End Try
    End Sub

    Private Sub OnCheckStatusClick(sender As Object, e As EventArgs)
        Try
            Dim checksPassed As Boolean = ChoiceSet.RunSiteChecks()
            Dim statusOk As Boolean = DataAccess2.CheckStatus(CType(EmbeddedData.ReadInt32(10276), CommandKind.ImportMode))
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub OnValidateClick(sender As Object, e As EventArgs)
        Dim recordCode As String = Nothing
        Dim recordId As Integer = 0
        Dim isValid As Boolean = False
        Dim innerError As Exception = Nothing
        Try
            Try
                recordId = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetRowValue(RecordView, ResourceStrings2.GetString2(32263)))
                recordCode = DefaultHolder55.ToText(ProtectedInstanceHolder026.GetRowValue(RecordView, ResourceStrings2.GetString2(32639)))
                If CInt(MessageBoxHelper.ShowMessage(NickelHolder.Concat(recordCode, ResourceStrings2.GetString2(52010)), CType(EmbeddedData.ReadInt32(10280), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(10284) Then
                    Exit Sub
                End If
                isValid = DataAccess2.Validate(CType(EmbeddedData.ReadInt32(10288), CommandKind.ImportMode), recordCode, recordId)
                If isValid Then
                    MessageBoxHelper.ShowMessage(NickelHolder.Concat(MaskHost.GetText(MainGridView), ResourceStrings2.GetString2(52468)), CType(EmbeddedData.ReadInt32(10292), MsgBoxStyle), SessionSettings.Value)
                Else
                    MessageBoxHelper.ShowMessage(NickelHolder.Concat(MaskHost.GetText(MainGridView), ResourceStrings2.GetString2(52543)), CType(EmbeddedData.ReadInt32(10296), MsgBoxStyle), SessionSettings.Value)
                End If
            Catch innerError
                Throw
            End Try
        Catch ex As Exception
            ErrorReporter.ReportGridError(ex, Me, sender, e, recordCode, recordId, isValid, innerError)
            Throw
        End Try
    End Sub

    Private Sub OnExportClick(sender As Object, e As EventArgs)
        Dim column As DataColumn = Nothing
        Dim table As DataTable = Nothing
        Dim rowIndex As Integer = 0
        Try
            FeldsparHolder.SetFileName(MainGridView, "")
            SharedHolder67.SetFilter(MainGridView, ResourceStrings2.GetString2(52602))
            If CInt(ProtectedHolder65.ShowDialog(MainGridView)) = EmbeddedData.ReadInt32(10300) Then
                table = AppStartup.QueryTable(TextFormatter.Concat(ResourceStrings2.GetString2(52635), CommandKind.CleanText(MaskHost.GetText(MainGridView)), ResourceStrings2.GetString2(52718)), CType(EmbeddedData.ReadInt32(10304), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(10308))
                column = InstanceHolder0232.NewColumn()
                TypeHolder58.SetColumnName(column, ResourceStrings2.GetString2(32639))
                TypeHolder127.SetDataType(column, SharedHolder1042.ResolveType(ResourceStrings2.GetString2(52755)))
                InstanceHolder592.AddColumn(DualInstanceHolder.GetColumns(table), column)
                ProtectedInstanceHolder076.SetSort(InstanceHolder492.GetView(table), ResourceStrings2.GetString2(52782))
                For rowIndex = EmbeddedData.ReadInt32(10312) To PhotoHolder117.Count(SharedInstanceHolder062.GetRows(table)) - EmbeddedData.ReadInt32(10316) Step EmbeddedData.ReadInt32(10320)
                    RowFieldSetter.SetField(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), rowIndex), ResourceStrings2.GetString2(32639), MaskHost.GetText(MainGridView))
                Next
                InstanceHolder013.SetDataSource(ReportGrid, table)
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(52825), CType(EmbeddedData.ReadInt32(10324), MsgBoxStyle), SessionSettings.Value)
            End If
        Catch ex As Exception
            ErrorReporter.ReportExportError(ex, Me, sender, e, column, table, rowIndex)
            Throw
        End Try
    End Sub

    Private Sub ResetState(sender As Object, e As EventArgs)
        Try
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub OnCheckAccessClick(sender As Object, e As EventArgs)
        Try
            If AccessChecker.HasAccess(SlotHolder022.GetActiveForm(), ResourceStrings2.GetString2(53031), ResourceStrings2.GetString2(53046), InstanceHolder0432.GetAppFolder()) Then MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(53085), CType(EmbeddedData.ReadInt32(10328), MsgBoxStyle), SessionSettings.Value)
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub OnResetRequested(sender As Object, e As EventArgs)
        Try
            SendUserReport()
        Catch ex As Exception
            ErrorReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Public Enum ActionChoice As Integer
        First = 1
        Second = 2
        Third = 3
    End Enum
End Class

Friend NotInheritable Class ProcessErrorEventArgs
    Inherits EventArgs

    Friend _process As Process
    Friend _error As Exception
    Friend _handled As Boolean

    Friend Sub New(proc As Process, ex As Exception)
        _handled = EmbeddedData.ReadInt32(221436) <> 0
        _process = proc
        _error = ex
    End Sub

    Public ReadOnly Property Process As Process
        Get
            Return _process
        End Get
    End Property

    Public ReadOnly Property [Error] As Exception
        Get
            Return _error
        End Get
    End Property

    Public Property Handled As Boolean
        Get
            Return _handled
        End Get
        Set(value As Boolean)
            _handled = value
        End Set
    End Property
End Class
