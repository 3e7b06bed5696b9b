Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository

Partial NotInheritable Class DataEntryForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub HandleValidateEditor(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs)
        Try
            Dim _GridView As DevExpress.XtraVerticalGrid.VGridControl = TryCast(sender, DevExpress.XtraVerticalGrid.VGridControl)
            Dim _Row As DevExpress.XtraVerticalGrid.Rows.EditorRow = TryCast(_GridView.FocusedRow, DevExpress.XtraVerticalGrid.Rows.EditorRow)
            Dim _Malzeme As String

            If Replace(CStr(e.Value), ResourceStrings2.GetString2(35428), "") <> "" Then
                _Malzeme = ResourceStrings2.GetString2(35428) & Replace(CStr(e.Value), ResourceStrings2.GetString2(35428), "") & ResourceStrings2.GetString2(35428)
            Else
                _Malzeme = ResourceStrings2.GetString2(336719)
            End If

            Dim _Sorgu As String = ResourceStrings2.GetString2(336724) & CStr(_columnIndex) & _
                ResourceStrings2.GetString2(336847) & _Row.Properties.FieldName & _
                ResourceStrings2.GetString2(336874) & CStr(_currentRecordId) & _
                ResourceStrings2.GetString2(336903) & _Malzeme & _
                ResourceStrings2.GetString2(336998) & CStr(_columnIndex) & _
                ResourceStrings2.GetString2(336874) & CStr(_currentRecordId) & _
                ResourceStrings2.GetString2(336847) & _Row.Properties.FieldName & _
                ResourceStrings2.GetString2(337027) & CStr(_columnIndex) & _
                ResourceStrings2.GetString2(36914) & _Row.Properties.FieldName & _
                ResourceStrings2.GetString2(36914) & _Malzeme & _
                ResourceStrings2.GetString2(36914) & CStr(_currentRecordId) & _
                ResourceStrings2.GetString2(43269)

            Dim _Return As Integer = AppStartup.ExecuteCommand(_Sorgu, CType(EmbeddedData.ReadInt32(85980), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(85984), "", Nothing, "", DefaultOptions.Value)

            If _Return < 0 Then
                MsgBox(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(85992), MsgBoxStyle), SessionSettings.Value)
            End If
        Catch _Exception As System.Exception
            MsgBox(_Exception.Message, MsgBoxStyle.Critical)
        End Try
    End Sub


    Private Sub HandleShowSettingsDialog(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim _SettingsDialog As New SettingsDialog

        _SettingsDialog.ListControl.Text = ResourceStrings2.GetString2(377576)
        _SettingsDialog.ListControl.Enabled = False

        _SettingsDialog.ShowDialog()
        _SettingsDialog.Dispose()
    End Sub
    Private Sub HandleShowSimpleDialog(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim _SettingsDialog As New SettingsDialog

        _SettingsDialog.ListControl.Text = ResourceStrings2.GetString2(377621)
        _SettingsDialog.ListControl.Enabled = False

        _SettingsDialog.ShowDialog()
        _SettingsDialog.Dispose()
    End Sub

    Private Sub HandleRefreshRequested(ByVal sender As System.Object, ByVal e As System.EventArgs)
        LoadRecords()
    End Sub

    Private Sub HandleFocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        LoadRecords()
    End Sub
End Class
