' Event handlers for the form: confirming and closing it, opening a DataEntryForm2 dialog, picking
' an image with PhotoPickerForm, recomputing _balance from a query and caching _recordId on load.
' They share the fields _editMode, _recordId, _balance and _defaultValue. OnFormLoad sets
' _recordId, and UpdateBalance builds its query from that value, so a balance computed before load
' uses whatever _recordId held then.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraSplashScreen

Partial Public NotInheritable Class ImageImportForm
    Inherits XtraForm

    Private Sub HandleOkClick(sender As Object, e As EventArgs)
        ' The form closes only when ProcessRecords returns True; otherwise it stays open with its
        ' current values.
        If ProcessRecords(EmbeddedData.ReadInt32(89368) <> 0) Then
            Me.DialogResult = CType(EmbeddedData.ReadInt32(89372), DialogResult)
            Me.Close()
        End If
    End Sub

    Private Sub ShowTaskDialog(sender As Object, e As EventArgs)
        Dim taskForm As DataEntryForm2
        ' The current H02dLngCariKodu value and _editMode are passed to the dialog.
        taskForm = New DataEntryForm2(EmbeddedData.ReadInt32(89376), StringTable.GetString(381076), CInt(H02dLngCariKodu.EditValue), _editMode, "", Nothing)
        taskForm.ShowDialog()

        ' The group box visibility and _defaultValue change only for this one dialog result; any
        ' other result leaves them unchanged.
        If CInt(taskForm.DialogResult) = EmbeddedData.ReadInt32(89380) Then
            Gb_Senetli.Visible = EmbeddedData.ReadInt32(89384) <> 0
            Gb_Nakit.Visible = EmbeddedData.ReadInt32(89388) <> 0
            _defaultValue = EmbeddedData.ReadInt32(89392)
        End If
        taskForm.Dispose()
    End Sub

    Private Sub ImportImage(sender As Object, e As EventArgs)
        Dim pickerForm As PhotoPickerForm
        Dim pickedImage As Image
        Dim item As Object
        Try
            pickedImage = Kapsayici.Image
            pickerForm = New PhotoPickerForm(pickedImage, EmbeddedData.ReadInt32(89396) <> 0)
            pickerForm.SecimPaneli.Visible = EmbeddedData.ReadInt32(89400) <> 0
            pickerForm.ShowDialog()
            If CInt(pickerForm.DialogResult) = EmbeddedData.ReadInt32(89404) Then
                ' If the Tag already matches this Like pattern, nothing in the container changes.
                If pickedImage.Tag Like StringTable.GetString(371795) Then
                Else
                    ' Uses late binding to read a property named by a string, strip the marker
                    ' from it and write it back, so the marker ends up only on the newly picked
                    ' image.
                    For Each item In Kapsayici.Controls
                        CallByName(item, StringTable.GetString(371814), CallType.Let, CStr(CallByName(item, StringTable.GetString(371814), CallType.Get)).Replace(StringTable.GetString(374794), ""))
                    Next
                    pickedImage.Tag = pickedImage.Tag & StringTable.GetString(374794)
                    PicResim.Image = pickedImage
                    PicResim.Visible = EmbeddedData.ReadInt32(89428) <> 0
                End If
            End If
        Catch ex As Exception
            ' Any failure, including a control that lacks the late-bound property, is shown as a
            ' critical message and not rethrown.
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        Finally
            ' pickerForm stays Nothing if its constructor threw, hence the check.
            If pickerForm IsNot Nothing Then pickerForm.Dispose()
        End Try
    End Sub

    Private Sub UpdateBalance(sender As Object, e As EventArgs)
        Dim table As DataTable
        Dim counter As Integer
        ' Dates before the parsed threshold skip the recalculation and keep the previous _balance.
        If Date.Compare(DateTarih.DateTime, CDate(StringTable.GetString(376995))) < EmbeddedData.ReadInt32(89432) Then
        Else
            counter = EmbeddedData.ReadInt32(89436)
            table = AppStartup.QueryTable(StringTable.GetString(377016) & CStr(_editMode) & StringTable.GetString(377290) & AccessFlags.BuildDateFilter(StringTable.GetString(377301), CDate(StringTable.GetString(321979)), DateTarih.DateTime, EmbeddedData.ReadInt32(89460) <> 0, StringTable.GetString(359923)) & StringTable.GetString(377318) & CStr(_recordId) & StringTable.GetString(377349) & AccessFlags.BuildDateFilter(StringTable.GetString(377521), CDate(StringTable.GetString(321979)), DateTarih.DateTime, EmbeddedData.ReadInt32(89480) <> 0, StringTable.GetString(359923)) & StringTable.GetString(377538) & CStr(_recordId) & StringTable.GetString(377569), CType(EmbeddedData.ReadInt32(89496), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(89500))
            ' _balance is set only when the row count matches; otherwise it keeps its old value.
            If table.Rows.Count = EmbeddedData.ReadInt32(89504) Then _balance = CDec(table.Rows(EmbeddedData.ReadInt32(89508))(EmbeddedData.ReadInt32(89512)))
        End If
    End Sub

    Private Sub OnFormLoad(sender As Object, e As EventArgs)
        ' Cached here so that UpdateBalance uses the value read at load time, even if
        ' H02dLngCariKodu changes later.
        _recordId = CInt(H02dLngCariKodu.EditValue)
    End Sub

    Private Sub HandleEmptyEvent(sender As Object, e As EventArgs)
    End Sub

End Class
