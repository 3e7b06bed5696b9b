' Handles the personnel edit form's close button, an access check on load, and deletion of the
' selected record. Deletion asks for confirmation, builds a string array from the record control's
' value and the selected id, runs a command with it, and closes the form with a dialog result when
' the command's result matches a stored value. Each handler logs any escaping exception with the
' form, sender and event arguments and then rethrows it.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraBars
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports DevExpress.Utils.Menu

Partial Public NotInheritable Class PersonnelEditForm
    Inherits XtraForm

    ''' <summary>
    ''' A bare Throw keeps the original stack trace after the close failure is logged.
    ''' </summary>
    Private Sub HandleCloseClick(sender As Object, e As EventArgs)
        Try
            SharedHolder042.CloseForm(Me)
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' The permission check runs against PermissionControl with an empty second argument.
    ''' </summary>
    Private Sub CheckAccessOnLoad(sender As Object, e As EventArgs)
        Try
            Dim hasAccess As Boolean = AccessChecker.HasAccess(PermissionControl, "")
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub OnDeletePersonnelClick(sender As Object, e As EventArgs)
        ' These are declared outside the inner Try so the outer handler can log them; they are
        ' still unset if the failure came first.
        Dim Sonuc As Integer
        Dim Yollar() As String
        Dim HataVar As Exception
        Try
            Try
                ' The job stops here, before either command runs, when the answer matches this
                ' stored value.
                If MessageBoxHelper.ShowMessage(StringTable.GetString(403296), CType(EmbeddedData.ReadInt32(100340), MsgBoxStyle), SessionSettings.Value) = EmbeddedData.ReadInt32(100344) Then
                    Exit Sub
                End If
                ' The array's size and both slot indices come from stored values.
                Yollar = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(100348))
                ' This slot holds the record control's value wrapped between two table strings,
                ' passed through Convert.
                Yollar(EmbeddedData.ReadInt32(100352)) = DefaultHolder55.Convert(InstanceHolder162.Concat(InstanceHolder162.Concat(StringTable.GetString(403582), InstanceHolder63.GetValue(SharedHolder014.GetValue(RecordControl))), StringTable.GetString(35428)))
                Yollar(EmbeddedData.ReadInt32(100356)) = NickelHolder.Concat(StringTable.GetString(403728), InstanceHolder02.ToText(_selectedId))
                Sonuc = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(100360), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(100364), "", Nothing, StringTable.GetString(403805), Yollar)
                ' The dialog result is set before closing, so the code that opened the form can
                ' read it afterwards.
                If Sonuc = EmbeddedData.ReadInt32(100368) Then
                    SharedInstanceHolder053.SetDialogResult(Me, CType(EmbeddedData.ReadInt32(100372), DialogResult))
                    SharedHolder042.CloseForm(Me)
                Else
                End If
            Catch ex As Exception
                ' Failures are logged and shown here and not rethrown, so the form stays
                ' open for another try.
                InstanceHolder252.SetError(ex)
                ' The exception is kept so outer logging still includes it if the message box or
                ' Reset throws.
                HataVar = ex
                Dim Cevap As MsgBoxResult = MessageBoxHelper.ShowMessage(InstanceHolder403.GetMessage(HataVar), CType(EmbeddedData.ReadInt32(100376), MsgBoxStyle), SessionSettings.Value)
                SharedInstanceHolder121.Reset()
            End Try
        Catch ex As Exception
            ExceptionReporter.LogExceptionWithState(ex, Me, sender, e, Sonuc, Yollar, HataVar)
            Throw
        End Try
    End Sub

End Class
