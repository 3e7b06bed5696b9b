Imports DevExpress.Spreadsheet
Imports System.IO
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.Export.Xl
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils.Drawing

Partial Public NotInheritable Class SpreadsheetRibbonForm
    Inherits RibbonForm

    Private Sub OnExportClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Select Case CInt(_exportMode) - EmbeddedData.ReadInt32(47492)
            Case 5, 6
                ExportToSpreadsheet()
            Case 0
                ExportKeyValueRows()
        End Select
    End Sub

    Private Function ExportToSpreadsheet() As Boolean
        Dim tblData As DataTable
        Dim refName As String
        Dim saved As Boolean
        Dim iRs As Integer
        Dim st As MemoryStream
        Dim document As Byte()

        refName = ResourceStrings2.GetString2(275372)
        Try
            st = New MemoryStream
            spreadsheetControl.SaveDocument(st, DevExpress.Spreadsheet.DocumentFormat.Xlsx)
            document = st.ToArray()

            tblData = AppStartup.QueryTable(CStr(ResourceStrings2.GetString2(275556) & CStr(CurrentRecordId) & ResourceStrings2.GetString2(275657) &
                                                 Replace(CStr(titleEdit.EditValue), "'", "''") & ResourceStrings2.GetString2(35428)),
                                            CType(EmbeddedData.ReadInt32(47496), CommandKind.DbConnection), refName, EmbeddedData.ReadInt32(47500))

            If tblData.Rows.Count > 0 Then
                MsgBox(titleEdit.EditValue & ResourceStrings2.GetString2(275688), MsgBoxStyle.Information, SessionSettings.Value)
                Return False
            End If

            If CurrentRecordId = EmbeddedData.ReadInt32(47512) Then
                iRs = AppStartup.ExecuteCommand(CStr(ResourceStrings2.GetString2(275749) & Replace(CStr(titleEdit.EditValue), "'", "''") & ResourceStrings2.GetString2(275889) &
                                                     Replace(CStr(codeEdit.EditValue), "'", "''") & ResourceStrings2.GetString2(275908)),
                                                CType(EmbeddedData.ReadInt32(47516), CommandKind.DbConnection), refName, EmbeddedData.ReadInt32(47520),
                                                ResourceStrings2.GetString2(184999), document, "", DefaultOptions.Value)
            Else
                iRs = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(275927) & CStr(CurrentRecordId),
                                                CType(EmbeddedData.ReadInt32(47524), CommandKind.DbConnection), refName, EmbeddedData.ReadInt32(47528),
                                                ResourceStrings2.GetString2(184999), document, "", DefaultOptions.Value)
            End If

            If iRs < 0 Then
                MsgBox(ResourceStrings2.GetString2(40251), MsgBoxStyle.Information, SessionSettings.Value)
            Else
                CurrentRecordId = iRs

                spreadsheetControl.Modified = False
                DialogResult = DialogResult.OK
                Close()
            End If

            saved = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, SessionSettings.Value)
        End Try

        Return saved
    End Function

    Private Function ExportKeyValueRows() As Boolean
        Dim key As String = Nothing
        Dim tblData As DataTable
        Dim iRs As Integer
        Dim saved As Boolean
        Dim err As String
        Dim st As MemoryStream
        Dim document As Byte()

        Try
            err = ""

            For Each item In ExportContext.AuthCredentials.Entries
                If item.Value = levelEdit.EditValue Then
                    key = item.Key
                    err = ResourceStrings2.GetString2(276020) & item.Key & ResourceStrings2.GetString2(276045)
                    Exit For
                End If
            Next

            st = New MemoryStream
            spreadsheetControl.SaveDocument(st, DevExpress.Spreadsheet.DocumentFormat.Xlsx)
            document = st.ToArray()

            tblData = AppStartup.QueryTable(ResourceStrings2.GetString2(276185) & CommandKind.CleanText(_fileName) & ResourceStrings2.GetString2(35428),
                                            CType(EmbeddedData.ReadInt32(47556), CommandKind.DbConnection), err, EmbeddedData.ReadInt32(47560))

            ' Kiểm tra đã tồn tại sổ
            If tblData.Rows.Count = EmbeddedData.ReadInt32(47564) Then
                iRs = AppStartup.ExecuteCommand(CStr(ResourceStrings2.GetString2(276310) & Replace(_message, "'", "''") & ResourceStrings2.GetString2(40244) & CommandKind.CleanText(_displayName) &
                                                     ResourceStrings2.GetString2(184965) & CommandKind.CleanText(_fileName) & ResourceStrings2.GetString2(62809) &
                                                     IIf(_includeHeader, EmbeddedData.ReadInt32(47568), EmbeddedData.ReadInt32(47572)) &
                                                     ResourceStrings2.GetString2(43269)),
                                                CType(EmbeddedData.ReadInt32(47576), CommandKind.DbConnection), err, EmbeddedData.ReadInt32(47580),
                                                ResourceStrings2.GetString2(184999), document, "", DefaultOptions.Value)
            Else
                If Not key = ExportContext.AuthCredentials.DefaultKey Then
                    If CInt(MsgBox(levelEdit.EditValue & ResourceStrings2.GetString2(276504) & _message & ResourceStrings2.GetString2(276535),
                                   CType(EmbeddedData.ReadInt32(47596), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(47600) Then
                        Return False
                    End If
                End If

                iRs = AppStartup.ExecuteCommand(CStr(ResourceStrings2.GetString2(276630) & tblData.Rows(EmbeddedData.ReadInt32(47604))(ResourceStrings2.GetString2(20649))),
                                                CType(EmbeddedData.ReadInt32(47608), CommandKind.DbConnection), err, EmbeddedData.ReadInt32(47612),
                                                ResourceStrings2.GetString2(184999), document, "", DefaultOptions.Value)
            End If

            If iRs < 0 Then
                MsgBox(ResourceStrings2.GetString2(40251), MsgBoxStyle.Information, SessionSettings.Value)
            Else
                spreadsheetControl.Modified = False

                If key = ExportContext.AuthCredentials.DefaultKey Then
                    CurrentRecordId = iRs
                    DialogResult = DialogResult.OK
                    Close()
                End If
            End If

            saved = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, SessionSettings.Value)
        End Try

        Return saved
    End Function

    Private Sub OnTitleChanged(ByVal sender As Object, ByVal e As EventArgs)
        _message = CStr(titleEdit.EditValue)
    End Sub

    Private Sub ConfirmClose(ByVal sender As Object, ByVal e As FormClosingEventArgs)
        If spreadsheetControl.Modified And Not (CInt(_exportMode) = EmbeddedData.ReadInt32(47696)) Then
            Dim a As DialogResult = CType(MsgBox(ResourceStrings2.GetString2(276739), MsgBoxStyle.YesNo + MsgBoxStyle.Information + MsgBoxStyle.DefaultButton1, SessionSettings.Value), DialogResult)

            If a = DialogResult.Yes Then
                If CInt(_exportMode) = EmbeddedData.ReadInt32(47712) Then
                    e.Cancel = (ExportToSpreadsheet() = False) OrElse spreadsheetControl.Modified
                Else
                    e.Cancel = (ExportKeyValueRows() = False) OrElse spreadsheetControl.Modified
                End If
            ElseIf a = DialogResult.No Then
                e.Cancel = False
            End If
        End If
    End Sub

    Private Sub OnPreviewClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            saveDialog.FileName = _message & ResourceStrings2.GetString2(276862)
            If CInt(saveDialog.ShowDialog()) = EmbeddedData.ReadInt32(47732) Then
                spreadsheetControl.SaveDocument(saveDialog.FileName, DevExpress.Spreadsheet.DocumentFormat.Xlsx)
            End If
        Catch ex As Exception
            PageScraper.RunGuarded(ResourceStrings2.GetString2(276873), "", Nothing, ex)
        End Try
    End Sub

    Private Sub OnLoadPlaceholder(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
