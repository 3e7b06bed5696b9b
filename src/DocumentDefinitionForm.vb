Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

''' <summary>
''' Grid editor for the rows of OpgmCari_YankiBelgeler whose Onayla is 0. Cell edits are written
''' straight back to the table, new and imported documents go through RichEditRibbonForm, and the
''' permission checks in ExportContext decide which actions are enabled.
''' </summary>
Public NotInheritable Class DocumentDefinitionForm

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Saves one edited cell. The focused row's KayitNo selects the record, and the edited column's
    ''' FieldName becomes the SQL column name, so grid field names must match the table's column
    ''' names exactly. Edits to KayitNo are skipped because it is the key in the WHERE clause.
    ''' </summary>
    Private Sub DocumentGridView_CellValueChanged(sender As Object, e As CellValueChangedEventArgs) Handles DocumentGridView.CellValueChanged
        Dim cellValue As String
        Dim recordNo As Integer
        Dim result As Integer
        Dim dt As DataTable
        Try
            If e.Column.FieldName = "KayitNo" Then Exit Sub
            ' The values are read from the focused row rather than from e.RowHandle, so this
            ' relies on the edited row being the focused one.
            recordNo = CInt(DocumentGridView.GetFocusedRowCellValue("KayitNo"))
            cellValue = CStr(DocumentGridView.GetFocusedRowCellValue(e.Column.FieldName))

            ' Açıklama must stay unique, and the query excludes the current record. Example: if
            ' record 5 is given a description already held by record 8, one row comes back, the
            ' message is shown and no UPDATE runs, although the grid keeps the typed value.
            If e.Column.FieldName = "Açıklama" Then
                ' Single quotes are doubled so the value stays inside the SQL string literal, e.g.
                ' O'Neil becomes O''Neil.
                dt = AppStartup.QueryTable("Select KayitNo from OpgmCari_YankiBelgeler Where [Açıklama]='" & Replace(cellValue, "'", "''") & "' and KayitNo<>" & CStr(recordNo), CommandKind.DbConnection.Main, "", 0)
                If dt.Rows.Count > 0 Then
                    MsgBox(cellValue & " açıklamasıyla kayıtlı başka bir belge var.", MsgBoxStyle.Exclamation)
                    Exit Sub
                End If
            End If

            ' Every column, Zorunlu included, is written as a quoted string literal, so converting
            ' the value to the column's type is left to the database.
            result = AppStartup.ExecuteCommand("Update OpgmCari_YankiBelgeler Set [" & e.Column.FieldName & "]='" & Replace(cellValue, "'", "''") & "' Where KayitNo=" & CStr(recordNo), CommandKind.DbConnection.Main, "", 0, "", Nothing, "", Nothing)
            ' A result of zero or less is reported as a failed update.
            If result <= 0 Then
                MsgBox("Kayıt güncellenemedi.", MsgBoxStyle.Critical)
            End If

            If e.Column.FieldName = "Belge Türü" Then FillDocumentTypes()
        Catch ex As Exception
            MsgBox("Kayıt güncellenemedi.", MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Clears GroupComboBox before refilling it, so repeated calls don't duplicate entries. Only
    ''' types with ParametreKod YankiBelgeTur are listed, and an empty result leaves the list empty.
    ''' </summary>
    Private Sub FillDocumentTypes()
        Dim dt As DataTable
        Dim i As Integer
        dt = AppStartup.QueryTable("Select Aciklama as [Belge Türü] from OpgmCari_BelgeTurleri where ParametreKod='YankiBelgeTur'", CommandKind.DbConnection.Main, "", 0)
        GroupComboBox.Items.Clear()
        For i = 0 To dt.Rows.Count - 1
            GroupComboBox.Items.Add(dt.Rows(i).Item("Belge Türü"))
        Next
    End Sub

    ''' <summary>
    ''' The menu appears only when the click lands on a data row. That row is focused first, so
    ''' Edit, Delete and Copy act on the row under the cursor rather than on an earlier selection.
    ''' </summary>
    Private Sub DocumentGridView_PopupMenuShowing(sender As Object, e As PopupMenuShowingEventArgs) Handles DocumentGridView.PopupMenuShowing
        Dim hitInfo As GridHitInfo
        Dim view As GridView
        view = CType(sender, GridView)
        hitInfo = view.CalcHitInfo(e.Point)
        If hitInfo.InRow Then
            view.FocusedRowHandle = hitInfo.RowHandle
            GridContextMenu.Show(view.GridControl, e.Point)
        End If
    End Sub

    ''' <summary>
    ''' Runs on load and on every refresh. Assigning a new DataSource replaces all grid rows,
    ''' including rows added locally by the new and import handlers, and the permission-based
    ''' Enabled states are evaluated again each time.
    ''' </summary>
    Private Sub LoadDocuments() Handles MyBase.Load
        Dim dt As DataTable
        Try
            dt = AppStartup.QueryTable("Select KayitNo,[Belge Türü],[Açıklama],[Tanıtım Kodu],Zorunlu,Tip from OpgmCari_YankiBelgeler Where Onayla=0", CommandKind.DbConnection.Main, "", 0)
            DocumentGrid.DataSource = dt
            ' Both the new-document button and the import button depend on Add permission.
            NewDocumentButton.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Add, ExportContext.IconKind.Document)
            ImportButton.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Add, ExportContext.IconKind.Document)
            DeleteMenuItem.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Delete, ExportContext.IconKind.Document)
            EditMenuItem.Enabled = ExportContext.IsAllowed(ExportContext.ButtonKind.Edit, ExportContext.IconKind.Document)
            FillDocumentTypes()
        Catch ex As Exception
            MsgBox("Belgeler listelenirken bir hata oluştu.", MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub NewDocumentButton_Click(sender As Object, e As EventArgs) Handles NewDocumentButton.Click
        Dim editor As RichEditRibbonForm
        Dim rowHandle As Integer
        Dim recordNo As Integer
        ' After OK, the row's values are copied from the editor's controls. KayitNo is parsed from
        ' RecordNoEdit.Text, so an empty or non-numeric text throws, and nothing in this handler
        ' catches it.
        editor = New RichEditRibbonForm(0, RichEditRibbonForm.DocumentMode.NewDocument, 0, "", 0, False, "", False, Nothing)
        editor.ShowDialog()
        If editor.DialogResult = DialogResult.OK Then
            ' AddNewRow places the view on the new-item row, whose handle is
            ' GridControl.NewItemRowHandle. The validity check keeps the SetRowCellValue calls
            ' from running when that row does not exist.
            DocumentGridView.AddNewRow()
            recordNo = CInt(editor.RecordNoEdit.Text)
            rowHandle = GridControl.NewItemRowHandle
            If DocumentGridView.IsValidRowHandle(rowHandle) Then
                DocumentGridView.SetRowCellValue(rowHandle, "KayitNo", recordNo)
                DocumentGridView.SetRowCellValue(rowHandle, "Belge Türü", editor.DocumentTypeEdit.EditValue)
                DocumentGridView.SetRowCellValue(rowHandle, "Açıklama", editor.DescriptionEdit.EditValue)
                ' Tip is set to Word so that a later double-click opens this row in the rich-text
                ' editor.
                DocumentGridView.SetRowCellValue(rowHandle, "Tip", "Word")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Opens the focused record in the editor that matches its Tip. Word opens a modal
    ''' RichEditRibbonForm, and on OK its type and description are copied back to the row. Excel
    ''' opens a non-modal SpreadsheetRibbonForm, so the grid is not updated. Any other Tip does
    ''' nothing, and every exception is swallowed.
    ''' </summary>
    Private Sub OpenSelectedDocument() Handles DocumentGridView.DoubleClick, EditMenuItem.Click
        Dim recordNo As Integer
        Dim definitionCode As String
        Dim documentType As String
        Dim required As Boolean
        Dim editor As RichEditRibbonForm
        Dim sheetEditor As SpreadsheetRibbonForm
        Try
            ' Double-click is not covered by EditMenuItem.Enabled, so edit permission is checked
            ' here as well.
            If Not ExportContext.IsAllowed(ExportContext.ButtonKind.Edit, ExportContext.IconKind.Document) Then Exit Sub
            recordNo = CInt(DocumentGridView.GetFocusedRowCellValue("KayitNo"))
            documentType = CStr(DocumentGridView.GetFocusedRowCellValue("Tip"))
            definitionCode = DocumentGridView.GetFocusedRowCellValue("Tanıtım Kodu").ToString()
            required = CBool(DocumentGridView.GetFocusedRowCellValue("Zorunlu"))
            Select Case documentType
                Case "Word"
                    editor = New RichEditRibbonForm(recordNo, RichEditRibbonForm.DocumentMode.Edit, 0, "", 0, False, definitionCode, required, Nothing)
                    editor.ShowDialog()
                    If editor.DialogResult = DialogResult.OK Then
                        ' In DevExpress, SetFocusedRowCellValue raises CellValueChanged, so these
                        ' values also pass through DocumentGridView_CellValueChanged.
                        DocumentGridView.SetFocusedRowCellValue("Belge Türü", editor.DocumentTypeEdit.EditValue)
                        DocumentGridView.SetFocusedRowCellValue("Açıklama", editor.DescriptionEdit.EditValue)
                    End If
                Case "Excel"
                    sheetEditor = New SpreadsheetRibbonForm(recordNo, SpreadsheetRibbonForm.ActionMode.Edit, 0, "", definitionCode, required)
                    sheetEditor.Show()
            End Select
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each selected file is opened in turn in its own modal import editor, and cancelling one
    ''' skips only that file.
    ''' </summary>
    Private Sub ImportButton_Click(sender As Object, e As EventArgs) Handles ImportButton.Click
        Dim filePath As String
        Dim editor As RichEditRibbonForm
        Dim rowHandle As Integer
        Dim recordNo As Integer
        OpenFileDialog.FileName = ""
        OpenFileDialog.Multiselect = True
        OpenFileDialog.Filter = "Tüm dosyalar(*.*)|*.*"
        OpenFileDialog.FilterIndex = 1
        If OpenFileDialog.ShowDialog() = DialogResult.OK Then
            For Each filePath In OpenFileDialog.FileNames
                editor = New RichEditRibbonForm(0, RichEditRibbonForm.DocumentMode.Import, 0, filePath, 0, False, "", False, Nothing)
                editor.ShowDialog()
                If editor.DialogResult = DialogResult.OK Then
                    DocumentGridView.AddNewRow()
                    rowHandle = GridControl.NewItemRowHandle
                    If DocumentGridView.IsValidRowHandle(rowHandle) Then
                        recordNo = CInt(editor.RecordNoEdit.Text)
                        DocumentGridView.SetRowCellValue(rowHandle, "KayitNo", recordNo)
                        DocumentGridView.SetRowCellValue(rowHandle, "Belge Türü", editor.DocumentTypeEdit.EditValue)
                        DocumentGridView.SetRowCellValue(rowHandle, "Açıklama", editor.DescriptionEdit.EditValue)
                    End If
                End If
            Next
        End If
        ' The reload replaces the rows added locally above with the table's current contents, and
        ' it runs even when the file dialog was cancelled.
        LoadDocuments()
    End Sub

    ''' <summary>
    ''' There is no permission check in this handler; it relies on DeleteMenuItem.Enabled, which
    ''' LoadDocuments sets. Only a No answer stops the delete.
    ''' </summary>
    Private Sub DeleteMenuItem_Click(sender As Object, e As EventArgs) Handles DeleteMenuItem.Click
        Dim result As Integer
        If MsgBox(DocumentGridView.GetFocusedRowCellValue("Açıklama").ToString() & " belgesi silinecek. Emin misiniz?", MsgBoxStyle.YesNo Or MsgBoxStyle.Question) = MsgBoxResult.No Then Exit Sub
        result = AppStartup.ExecuteCommand(CStr("Delete from OpgmCari_YankiBelgeler Where KayitNo=" & DocumentGridView.GetFocusedRowCellValue("KayitNo")), CommandKind.DbConnection.Main, "", 0, "", Nothing, "", Nothing)
        If result <= 0 Then
            MsgBox("Kayıt silinemedi.", MsgBoxStyle.Critical)
        Else
            ' The grid row is removed only after the DELETE reports affected rows, which keeps the
            ' grid and the table in step.
            DocumentGridView.DeleteRow(DocumentGridView.FocusedRowHandle)
            MsgBox("Belge silindi.", MsgBoxStyle.Information)
        End If
    End Sub

    Private Sub CopyMenuItem_Click(sender As Object, e As EventArgs) Handles CopyMenuItem.Click
        Dim sourceNo As Integer
        Dim newNo As Integer
        Dim editor As RichEditRibbonForm
        Try
            If Not ExportContext.IsAllowed(ExportContext.ButtonKind.Add, ExportContext.IconKind.Document) Then Exit Sub
            sourceNo = CInt(DocumentGridView.GetFocusedRowCellValue("KayitNo"))
            ' INSERT ... SELECT copies every listed column except KayitNo, Onayla included, so the
            ' copy stays in this form's filtered list. OUTPUT Inserted.KayitNo returns the new
            ' key, and ExecuteCommand's result is used as the new record number.
            newNo = AppStartup.ExecuteCommand("Insert into OpgmCari_YankiBelgeler ([Belge Türü],[Açıklama],[Tanıtım Kodu],Zorunlu,Tip,Onayla) Output Inserted.KayitNo Select [Belge Türü],[Açıklama],[Tanıtım Kodu],Zorunlu,Tip,Onayla from OpgmCari_YankiBelgeler Where KayitNo=" & CStr(sourceNo), CommandKind.DbConnection.Main, "", 0, "", Nothing, "", Nothing)
            If newNo > 0 Then
                ' The copy opens for editing before the list is reloaded, so the reload shows any
                ' changes made in the editor. Exceptions end the copy silently.
                editor = New RichEditRibbonForm(newNo, RichEditRibbonForm.DocumentMode.Edit, 0, "", 0, False, "", False, Nothing)
                editor.ShowDialog()
                LoadDocuments()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ListButton_Click(sender As Object, e As EventArgs) Handles ListButton.Click
        LoadDocuments()
    End Sub

    ''' <summary>
    ''' Has an event-handler signature so it can be attached to EventArgs events; it only calls
    ''' LoadDocuments.
    ''' </summary>
    Private Sub ReloadDocuments(sender As Object, e As EventArgs)
        LoadDocuments()
    End Sub

    Private Sub DocumentGridView_DoubleClick(sender As Object, e As EventArgs) Handles DocumentGridView.DoubleClick, EditMenuItem.Click
    End Sub
End Class
