' Handles a delete request for the current record. After a confirmation prompt, it runs a database
' command built from two parameter strings that embed _recordId. It then may remove the file whose
' path comes from FilesView, and finally reports how the command went. On success the form sets a
' dialog result and closes. Any unexpected exception goes to ErrorReporter along with the
' handler's locals and is rethrown.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraPrinting
Partial Public NotInheritable Class ConfigurationForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnDeleteClick(sender As Object, e As EventArgs)
        Dim path As String, result As Integer, parameters As String()
        Dim lastError As Exception
        Try
            ' The array size, the indices and the compared values all come from EmbeddedData; the
            ' array has to cover both slots written further down.
            parameters = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(78944))
            path = ReaderHost.ReadPath(FilesView)
            ' When the answer matches the value read from EmbeddedData, the handler returns before
            ' any command runs, so nothing is changed.
            If CInt(MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(365887), CType(EmbeddedData.ReadInt32(78948), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(78952) Then
                Exit Sub
            End If
            parameters(EmbeddedData.ReadInt32(78956)) = NickelHolder.Concat(ResourceStrings2.GetString2(365956), InstanceHolder02.ToText(_recordId))
            parameters(EmbeddedData.ReadInt32(78960)) = NickelHolder.Concat(ResourceStrings2.GetString2(366045), InstanceHolder02.ToText(_recordId))
            ' The command's return value is checked only after the file step, so the file prompt
            ' appears whatever the command returned.
            result = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(78964), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(78968), "", Nothing, ResourceStrings2.GetString2(366183), parameters)
            If If(SharedHolder048.Compare(path, "", CBool(EmbeddedData.ReadInt32(78972))) = EmbeddedData.ReadInt32(78976), 1, 0) = EmbeddedData.ReadInt32(78980) Then
                ' The file must still exist on disk before the user is asked whether to remove it.
                If CommandKind.FileExists(path) Then
                    If CInt(MessageBoxHelper.ShowMessage(NickelHolder.Concat(path, ResourceStrings2.GetString2(366204)), CType(EmbeddedData.ReadInt32(78984), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(78988) Then
                        Try
                            FileDeleter.Delete(path)

                        Catch deleteError As Exception
                            ' A failed file delete is recorded and shown but not rethrown, so the
                            ' handler still goes on to report the command result.
                            InstanceHolder252.SetError(deleteError)
                            lastError = deleteError
                            Dim deleteFailedResult As MsgBoxResult = MessageBoxHelper.ShowMessage(NickelHolder.Concat(path, ResourceStrings2.GetString2(366291)), CType(EmbeddedData.ReadInt32(78992), MsgBoxStyle), SessionSettings.Value)
                            SharedInstanceHolder121.Reset()
                        End Try
                    End If
                End If
            End If
            ' Results below the threshold keep the form open; otherwise the dialog result is set
            ' before CloseForm so the caller can read it.
            If result < EmbeddedData.ReadInt32(78996) Then
                Dim failedResult As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(362517), CType(EmbeddedData.ReadInt32(79000), MsgBoxStyle), SessionSettings.Value)
            Else
                Dim succeededResult As MsgBoxResult = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(366336), CType(EmbeddedData.ReadInt32(79004), MsgBoxStyle), SessionSettings.Value)
                SharedInstanceHolder053.SetDialogResult(Me, CType(EmbeddedData.ReadInt32(79008), DialogResult))
                SharedHolder042.CloseForm(Me)
            End If
        Catch ex As Exception
            ' If the exception happens early, path, result and lastError may still hold their
            ' default values when they are reported.
            ErrorReporter.ReportGridError(ex, Me, sender, e, path, result, parameters, lastError)
            Throw
        End Try
    End Sub
End Class
