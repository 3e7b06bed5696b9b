Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit

Partial Public NotInheritable Class RichEditRibbonForm
    Inherits XtraForm

    Private _currentFileName As String
    Private _documentId As Integer
    Private _outputName As String
    Private _isDraft As Boolean
    Private _filePath As String
    Private _hasChanges As Boolean
    Private _selectedIndex As Integer
    Private _groupName As String
    Private _variableList As String()
    Private ReadOnly Property Başlık_Biçimi As Color
        Get
            Throw New NotSupportedException("RichEditRibbonForm.Başlık_Biçimi: the colour that ReplaceAllText gives the merged text is not part of the source.")
        End Get
    End Property

    Private Function TrySaveDocument() As Boolean
        Dim recordId As String
        Dim sourceName As String
        Dim data As DataTable
        Dim result As Integer
        Dim databaseKey As String
        Dim stream As MemoryStream
        Dim bytes() As Byte
        Try
            databaseKey = ""
            For Each pair As KeyValuePair(Of String, String) In ExportContext.AuthCredentials.Databases
                If pair.Key = cboDatabase.EditValue Then
                    sourceName = pair.Value
                    databaseKey = ResourceStrings2.GetString2(276020) & pair.Value & ResourceStrings2.GetString2(276045)
                    Exit For
                End If
            Next
            If cboTable.EditValue = "" Then
                MsgBox(ResourceStrings2.GetString2(300403), CType(EmbeddedData.ReadInt32(54204), MsgBoxStyle), SessionSettings.Value)
                Exit Function
            End If
            stream = New MemoryStream()
            richEditControl.SaveDocument(stream, DocumentFormat.Doc)
            bytes = stream.ToArray()
            If sourceName <> ExportContext.AuthCredentials.DefaultDatabase Then
                data = AppStartup.QueryTable(ResourceStrings2.GetString2(300469) & Replace(cboTable.EditValue, "'", "''") & ResourceStrings2.GetString2(300572), CType(EmbeddedData.ReadInt32(54220), CommandKind.DbConnection), databaseKey, EmbeddedData.ReadInt32(54224))
                If data.Rows.Count = EmbeddedData.ReadInt32(54228) Then
                    recordId = CStr(data.Rows(EmbeddedData.ReadInt32(54232))(EmbeddedData.ReadInt32(54236)))
                Else
                    recordId = CStr(EmbeddedData.ReadInt32(54240))
                End If
            Else
                recordId = CStr(CurrentRecordId)
            End If
            data = AppStartup.QueryTable(ResourceStrings2.GetString2(300603) & recordId & ResourceStrings2.GetString2(300692) & Replace(cboTable.EditValue, "'", "''") & ResourceStrings2.GetString2(35428) & IIf(_outputName <> "", ResourceStrings2.GetString2(300725) & CommandKind.CleanText(_outputName) & ResourceStrings2.GetString2(18070), ResourceStrings2.GetString2(43269)), CType(EmbeddedData.ReadInt32(54256), CommandKind.DbConnection), databaseKey, EmbeddedData.ReadInt32(54260))
            If data.Rows.Count > EmbeddedData.ReadInt32(54264) Then
                MsgBox(cboTable.EditValue & ResourceStrings2.GetString2(275688), CType(EmbeddedData.ReadInt32(54268), MsgBoxStyle), SessionSettings.Value)
                Exit Function
            End If
            If CDbl(recordId) = EmbeddedData.ReadDouble(54272) Then
                result = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(300758) & Replace(cboTable.EditValue, "'", "''") & ResourceStrings2.GetString2(40244) & Replace(cboColumn.EditValue, "'", "''") & ResourceStrings2.GetString2(184965) & CommandKind.CleanText(_outputName) & ResourceStrings2.GetString2(62809) & IIf(_isDraft, EmbeddedData.ReadInt32(54280), EmbeddedData.ReadInt32(54284)) & ResourceStrings2.GetString2(43269), CType(EmbeddedData.ReadInt32(54288), CommandKind.DbConnection), databaseKey, EmbeddedData.ReadInt32(54292), ResourceStrings2.GetString2(184999), bytes, "", DefaultOptions.Value)
                txtRecordId.Text = CStr(result)
            Else
                If sourceName <> ExportContext.AuthCredentials.DefaultDatabase Then
                    If MsgBox(cboDatabase.EditValue & ResourceStrings2.GetString2(276504) & _currentFileName & ResourceStrings2.GetString2(276535), CType(EmbeddedData.ReadInt32(54308), MsgBoxStyle), SessionSettings.Value) = EmbeddedData.ReadInt32(54312) Then
                        Exit Function
                    End If
                End If
                result = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(300932) & Replace(cboTable.EditValue, "'", "''") & ResourceStrings2.GetString2(301015) & Replace(cboColumn.EditValue, "'", "''") & ResourceStrings2.GetString2(301038) & CurrentRecordId, CType(EmbeddedData.ReadInt32(54316), CommandKind.DbConnection), databaseKey, EmbeddedData.ReadInt32(54320), ResourceStrings2.GetString2(184999), bytes, "", DefaultOptions.Value)
            End If
            If result < EmbeddedData.ReadInt32(54324) Then
                MsgBox(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(54328), MsgBoxStyle), SessionSettings.Value)
            Else
                richEditControl.Modified = EmbeddedData.ReadInt32(54332) <> 0
                If sourceName = ExportContext.AuthCredentials.DefaultDatabase Then
                    CurrentRecordId = result
                    Me.DialogResult = CType(EmbeddedData.ReadInt32(54344), DialogResult)
                    Me.Close()
                End If
            End If
            TrySaveDocument = EmbeddedData.ReadInt32(54348) <> 0
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Function

    Private Sub ExportItemClicked(sender As Object, e As ItemClickEventArgs)
        Dim fileName As String
        Dim folderPath As String
        Try
            folderPath = PageScraper.BuildFileStatus(_documentId, CType(EmbeddedData.ReadInt32(54400), PageScraper.ChoiceKind)) & ResourceStrings2.GetString2(96400) & CommandKind.FormatFolderName(CStr(_documentId))
            saveFileDialog.FileName = _currentFileName & ResourceStrings2.GetString2(189358)
            If saveFileDialog.ShowDialog() = EmbeddedData.ReadInt32(54404) Then
                fileName = saveFileDialog.FileName
                If CommandKind.GetExtension(fileName) <> ResourceStrings2.GetString2(189358) Then fileName = CommandKind.GetDirectory(fileName) & ResourceStrings2.GetString2(96400) & CommandKind.GetFileTitle(fileName) & ResourceStrings2.GetString2(189358)
            Else
                Exit Sub
            End If
            If fileName = _filePath Then
                MsgBox(_filePath & ResourceStrings2.GetString2(301089), CType(EmbeddedData.ReadInt32(54428), MsgBoxStyle), SessionSettings.Value)
            Else
                Try
                    richEditControl.SaveDocument(fileName, DocumentFormat.Doc)
                Catch ex As Exception
                    MsgBox(fileName & ResourceStrings2.GetString2(301219), CType(EmbeddedData.ReadInt32(54432), MsgBoxStyle), SessionSettings.Value)
                End Try
            End If
        Catch ex As Exception
            PageScraper.RunGuarded(ResourceStrings2.GetString2(301270), "", Nothing, ex)
        End Try
    End Sub
End Class
