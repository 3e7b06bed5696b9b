' Provides the editor form's text replacement, report list and document saving. BuildReport fills
' the result list and its backing copy _resultLines, FilterResults narrows the list from that
' copy, and SelectPageFromList inserts a chosen line at the caret. Saving turns on _currentMode:
' OnSaveItemClick and ConfirmSaveOnClose use it to pick between SaveDocument and TrySaveDocument.
' SaveDocument writes the editor content to the record named by CurrentRecordId. With Option
' Compare Text, string comparisons made with = ignore case.
Option Compare Text

Imports System.IO
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native

Partial Public NotInheritable Class RichEditRibbonForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Holds the full, unfiltered result lines so the visible list can be rebuilt after filtering;
    ''' it must already exist before BuildReport runs, since it is only cleared here.
    ''' </summary>
    Private _resultLines As List(Of String)
    Public Shared CurrentRecordId As Integer
    ''' <summary>
    ''' Selects which save routine runs and whether closing asks to save.
    ''' </summary>
    Private _currentMode As DocumentMode

    ''' <summary>
    ''' Colors every match first and then replaces the text, all with search options read from
    ''' EmbeddedData.
    ''' </summary>
    Private Sub ReplaceAllText(searchText As String, replacement As String)
        Dim matches = EditorControl.Document.FindAll(searchText, CType(EmbeddedData.ReadInt32(54044), SearchOptions))
        For Each match In matches
            ' Each BeginUpdateCharacters call is paired with EndUpdateCharacters, so the color
            ' change is applied before the next match.
            Dim properties As CharacterProperties = EditorControl.Document.BeginUpdateCharacters(match)
            properties.ForeColor = Başlık_Biçimi
            EditorControl.Document.EndUpdateCharacters(properties)
        Next
        EditorControl.Document.ReplaceAll(searchText, replacement, CType(EmbeddedData.ReadInt32(54056), SearchOptions))
    End Sub

    Private Sub BuildReport()
        Dim dt As DataTable
        Dim index As Integer
        ' One source index queries a fixed table; any other uses the combo text inside the query.
        If cmbSource.SelectedIndex = EmbeddedData.ReadInt32(54060) Then
            dt = AppStartup.QueryTable(StringTable.GetString(300091), CType(EmbeddedData.ReadInt32(54064), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(54068))
        Else
            ' Single quotes are doubled for the SQL literal, so a source named it's becomes it''s.
            dt = AppStartup.QueryTable(StringTable.GetString(300190) & Replace(cmbSource.Text, "'", "''") & StringTable.GetString(300279), CType(EmbeddedData.ReadInt32(54072), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(54076))
        End If
        ' The list and its backing copy are cleared together so both hold the same lines in the
        ' same order.
        lstResults.Items.Clear()
        _resultLines.Clear()
        ' The loop bounds and step come from EmbeddedData rather than literals.
        For index = EmbeddedData.ReadInt32(54080) To dt.Rows.Count - EmbeddedData.ReadInt32(54084) Step EmbeddedData.ReadInt32(54088)
            _resultLines.Add(CStr(dt.Rows(index)(StringTable.GetString(300318))))
            lstResults.Items.Add(CStr(dt.Rows(index)(StringTable.GetString(300318))))
        Next
        ' After the row lines, one more fixed string is appended to both the list and its backing
        ' copy.
        _resultLines.Add(StringTable.GetString(300076))
        lstResults.Items.Add(StringTable.GetString(300076))
    End Sub

    Private Sub SelectPageFromList(sender As Object, e As EventArgs)
        Dim list As ListBoxControl
        Dim position As DocumentPosition
        Try
            list = CType(sender, ListBoxControl)
            position = EditorControl.Document.CaretPosition
            ' The selected item is inserted as plain text at the caret, and any failure goes to a
            ' message box.
            EditorControl.Document.InsertText(position, CStr(list.SelectedItem))
        Catch ex As Exception
            MsgBox(StringTable.GetString(300335) & ex.Message, CType(EmbeddedData.ReadInt32(54092), MsgBoxStyle), SessionSettings.Value)
        End Try
    End Sub

    Private Sub FilterResults(sender As Object, e As EventArgs)
        Dim box As TextEdit = CType(sender, TextEdit)
        ' Lowercasing both sides makes the match case-insensitive, so the filter "ab" keeps "Cab",
        ' and an empty filter keeps every line.
        Dim filter As String = box.Text.ToLower()
        Dim matches As New List(Of String)
        lstResults.Items.Clear()
        For Each line As String In _resultLines
            If line.ToLower().Contains(filter) Then lstResults.Items.Add(line)
        Next
    End Sub

    Private Sub ConfirmSaveOnClose(sender As Object, e As FormClosingEventArgs)
        Dim answer As DialogResult
        Try
            ' The prompt appears only when ReadOnly matches a stored flag, the document is
            ' modified, and the mode is one of two values; VB's And and Or evaluate all of their
            ' operands.
            If EditorControl.ReadOnly = (EmbeddedData.ReadInt32(54096) <> 0) Then
                If EditorControl.Modified And (_currentMode = CType(EmbeddedData.ReadInt32(54100), DocumentMode) Or _currentMode = CType(EmbeddedData.ReadInt32(54104), DocumentMode)) Then
                    answer = CType(MsgBox(StringTable.GetString(276739), CType(EmbeddedData.ReadInt32(54108), MsgBoxStyle), SessionSettings.Value), DialogResult)
                    If answer = CType(EmbeddedData.ReadInt32(54112), DialogResult) Then
                        ' Whether the close is cancelled depends on comparing the result of
                        ' TrySaveDocument with a stored flag.
                        e.Cancel = (TrySaveDocument() = (EmbeddedData.ReadInt32(54116) <> 0))
                    ElseIf answer = CType(EmbeddedData.ReadInt32(54120), DialogResult) Then
                        e.Cancel = EmbeddedData.ReadInt32(54124) <> 0
                    End If
                End If
            End If
        Catch ex As Exception
            ' Errors are passed to PageScraper.RunGuarded instead of a message box.
            PageScraper.RunGuarded(StringTable.GetString(300378), "", Nothing, ex)
        End Try
    End Sub

    Private Sub OnSaveItemClick(sender As Object, e As ItemClickEventArgs)
        ' Subtracting a stored offset sends the two modes at that offset and the one above it to
        ' SaveDocument; for example, a mode one above the offset gives 1.
        Select Case CInt(_currentMode) - EmbeddedData.ReadInt32(54128)
            Case 0, 1
                SaveDocument()
            Case Else
                TrySaveDocument()
        End Select
    End Sub

    Private Function SaveDocument() As Boolean
        Dim dt As DataTable
        Dim sourceName As String
        Dim newId As Integer
        Dim stream As MemoryStream
        Dim content As Byte()
        sourceName = StringTable.GetString(275372)
        Try
            ' With no title, Exit Function returns the default False.
            If txtTitle.EditValue = "" Then
                MsgBox(StringTable.GetString(300403), CType(EmbeddedData.ReadInt32(54136), MsgBoxStyle), SessionSettings.Value)
                Exit Function
            End If
            stream = New MemoryStream()
            ' The document is written as .doc bytes into memory and passed to the insert or update
            ' as a parameter.
            EditorControl.SaveDocument(stream, DocumentFormat.Doc)
            content = stream.ToArray()
            ' Checks for records that conflict with this title and CurrentRecordId; if there are
            ' more rows than a stored limit, the save stops with a warning.
            dt = AppStartup.QueryTable(Trim(StringTable.GetString(275556) & CStr(CurrentRecordId) & StringTable.GetString(275657) & Replace(txtTitle.EditValue, "'", "''") & StringTable.GetString(35428)), CType(EmbeddedData.ReadInt32(54140), AccessFlags.DbConnection), sourceName, EmbeddedData.ReadInt32(54144))
            If dt.Rows.Count > EmbeddedData.ReadInt32(54148) Then
                MsgBox(txtTitle.EditValue & StringTable.GetString(275688), CType(EmbeddedData.ReadInt32(54152), MsgBoxStyle), SessionSettings.Value)
                Exit Function
            End If
            ' One branch inserts a new record and shows its id; the other updates the record
            ' at CurrentRecordId.
            If CurrentRecordId = EmbeddedData.ReadInt32(54156) Then
                ' Quotes in the title and description are doubled before they are built into the
                ' command text.
                newId = AppStartup.ExecuteCommand(Trim(StringTable.GetString(275749) & Replace(txtTitle.EditValue, "'", "''") & StringTable.GetString(300450) & Replace(txtDescription.EditValue, "'", "''") & StringTable.GetString(275908)), CType(EmbeddedData.ReadInt32(54160), AccessFlags.DbConnection), sourceName, EmbeddedData.ReadInt32(54164), StringTable.GetString(184999), content, "", DefaultOptions.Value)
                txtRecordId.Text = CStr(newId)
            Else
                newId = AppStartup.ExecuteCommand(StringTable.GetString(275927) & CStr(CurrentRecordId), CType(EmbeddedData.ReadInt32(54168), AccessFlags.DbConnection), sourceName, EmbeddedData.ReadInt32(54172), StringTable.GetString(184999), content, "", DefaultOptions.Value)
            End If
            ' A returned id below a stored threshold counts as a failure, and the form stays open.
            If newId < EmbeddedData.ReadInt32(54176) Then
                MsgBox(StringTable.GetString(40251), CType(EmbeddedData.ReadInt32(54180), MsgBoxStyle), SessionSettings.Value)
            Else
                ' CurrentRecordId is Shared, so the saved id carries over to later instances of
                ' this form.
                CurrentRecordId = newId
                ' Clearing Modified stops the form from asking to save again when Close runs.
                EditorControl.Modified = EmbeddedData.ReadInt32(54184) <> 0
                Me.DialogResult = CType(EmbeddedData.ReadInt32(54188), DialogResult)
                Me.Close()
            End If
            Return EmbeddedData.ReadInt32(54192) <> 0
        Catch ex As Exception
            ' An exception shows its message, and the function returns the default False.
            MsgBox(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Function
End Class
