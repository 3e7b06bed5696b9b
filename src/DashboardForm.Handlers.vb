' Handles the dashboard's form and grid events, reading values from the focused row of gvListe
' through ProtectedInstanceHolder026.GetCellValue. Loading and closing each pass the grid and this
' form's source to AccessChecker.Check, and Shown hands off to PopulateTaskGrid. The detail action
' opens MainForm4 for the row's record, while the save and export actions build a DataEntryForm2
' from row values, run it through Falcon.Run and then read its result.
Partial Public NotInheritable Class DashboardForm
    Inherits DevExpress.XtraEditors.XtraForm

#Region " SQL ISLEMLERI "
    ''' <summary>
    ''' Secondary takes the value 2, following Primary = 1.
    ''' </summary>
    Public Enum LoadMode
        Primary = 1
        Secondary

    End Enum

    ''' <summary>
    ''' Opens the detail screen for the focused row unless its status cell matches the excluded
    ''' value. Any exception is shown to the user, and a bad cell leaves the screen as it was.
    ''' </summary>
    Private Sub OpenRowDetail()
        Try
            Dim durum As String = PhotoHolder080.Transform(ProtectedInstanceHolder026.GetCellValue(gvListe, StringTable.GetString(60493)))
            ' The flag argument is a stored number read as nonzero-means-true, and a matching
            ' result ends the method before any form is created.
            If SharedHolder048.Compare(durum, StringTable.GetString(123029), EmbeddedData.ReadInt32(70168) <> 0) = EmbeddedData.ReadInt32(70172) Then
                Exit Sub
            End If

            Dim Kayit_ID As Integer = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(gvListe, StringTable.GetString(20649)))
            Dim fDetay As New MainForm4(Kayit_ID)
            ' Giving the new form this form's own MDI parent places it beside the dashboard in the
            ' shared container.
            ZoomLevels.SetMdiParent(fDetay, TypeHolder53.GetMdiParent(Me))
            SharedHolder107.Show(fDetay)
        Catch ex As Exception
            ' Errors from reading cells, converting them or creating the form all end here, so no
            ' detail form is shown.
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub PopulateTaskGrid()
        Throw New NotSupportedException("DashboardForm.PopulateTaskGrid: the query of the pending progress payments is not part of the program's source.")
    End Sub

#End Region

    Private Sub HandleFormClosing(sender As Object, e As FormClosingEventArgs)
        ' Closing runs the same check as loading, but with its own pair of stored flags.
        Dim sonuc As Boolean = AccessChecker.Check(gvListe, SharedInstanceHolder040.GetSource(Me), EmbeddedData.ReadInt32(70176) <> 0, EmbeddedData.ReadInt32(70180) <> 0)
    End Sub
    Private Sub HandleFormLoad(sender As Object, e As EventArgs)
        Dim sonuc As Boolean = AccessChecker.Check(gvListe, SharedInstanceHolder040.GetSource(Me), EmbeddedData.ReadInt32(70184) <> 0, EmbeddedData.ReadInt32(70188) <> 0)
    End Sub
    Private Sub HandleShown(sender As Object, e As EventArgs)
        PopulateTaskGrid()
    End Sub
    Private Sub HandleSaveRequest(sender As Object, e As EventArgs)
        Try
            ' The first, third and fourth arguments are row cells converted to integers, while the
            ' fifth is empty and the last is Nothing.
            Dim mSor As New DataEntryForm2(InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(gvListe, StringTable.GetString(345888))), StringTable.GetString(317719), InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(gvListe, StringTable.GetString(16747))), InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(gvListe, StringTable.GetString(20649))), "", Nothing)
            Dim dlgSonuc As DialogResult = Falcon.Run(mSor)
            If CInt(SharedHolder104.GetResult(mSor)) = EmbeddedData.ReadInt32(70192) Then
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub
    Private Sub HandleExportRequest(sender As Object, e As EventArgs)
        ' Unlike the save action, this one has no Try block, so a failed cell conversion reaches
        ' the caller.
        Dim fIptal As New DataEntryForm2(EmbeddedData.ReadInt32(70196), StringTable.GetString(317719), InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(gvListe, StringTable.GetString(16747))), InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(gvListe, StringTable.GetString(20649))), DefaultHolder55.ToText(InstanceHolder162.Combine(ProtectedInstanceHolder026.GetCellValue(gvListe, StringTable.GetString(84634)), StringTable.GetString(341709))), TimestampCapture.Normalize(ThistleHolder.Capture()))
        Falcon.Run(fIptal)
        If CInt(SharedHolder104.GetResult(fIptal)) = EmbeddedData.ReadInt32(70200) Then
        End If
    End Sub
End Class
