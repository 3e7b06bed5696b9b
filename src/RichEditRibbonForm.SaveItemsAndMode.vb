' Saves the rich-text editor's content as a Doc-format file whose path is built from the document
' id and the name typed in NameEditItem, and overwrites that file later. The save shows the file
' in a ConfigurationForm, and the form's result decides whether the file is kept or removed. The
' shared _filePath field links the two save handlers: SaveCopyItemClick only acts after
' SaveDocumentItemClick has left a path to an existing file. Helpers add a code/name row to a
' table and collect bracketed field names from text, and DocumentMode lists the form's modes.
Partial Class RichEditRibbonForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Any exception during the save is caught and shown as a critical message, and _filePath keeps
    ''' whatever value it had reached.
    ''' </summary>
    Private Sub SaveDocumentItemClick(sender As Object, e As Global.DevExpress.XtraBars.ItemClickEventArgs)
        Dim configForm As ConfigurationForm = Nothing
        Try
            ' A name that compares equal to the empty string stops the save before any path is
            ' built.
            If PopoverHost.Matches(ProtectedInstanceHolder007.GetValue(NameEditItem), "", EmbeddedData.ReadInt32(55792) <> 0) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString(317146), CType(EmbeddedData.ReadInt32(55796), MsgBoxStyle), SessionSettings.Value)
                Return

            End If
            ' The path is stored in a field, not a local, so that SaveCopyItemClick can later
            ' rewrite the same file.
            _filePath = DefaultHolder55.Resolve(InstanceHolder162.Combine(InstanceHolder162.Combine(NickelHolder.Concat(PageScraper.BuildFileStatus(_documentId, CType(EmbeddedData.ReadInt32(55800), PageScraper.ChoiceKind)), StringTable.GetString(317191)), ProtectedInstanceHolder007.GetValue(NameEditItem)), StringTable.GetString(189358)))

            If If(AccessFlags.CheckPath(_filePath), 1, 0) = EmbeddedData.ReadInt32(55804) Then
                DirectoryHelper.Create(PageScraper.BuildFileStatus(_documentId, CType(EmbeddedData.ReadInt32(55808), PageScraper.ChoiceKind)))
            End If

            ' An existing file is never replaced here; the user sees its path and the handler
            ' returns, so replacing is left to SaveCopyItemClick.
            If AccessFlags.FileExists(_filePath) Then
                MessageBoxHelper.ShowMessage(NickelHolder.Concat(_filePath, StringTable.GetString(317218)), CType(EmbeddedData.ReadInt32(55812), MsgBoxStyle), SessionSettings.Value)
                Return

            End If

            QueryHost.Apply(SharedHolder149.Apply(DocumentEditor), StringTable.GetString(317275))

            TypeHolder92.Apply(DocumentEditor, TypeHolder78.Apply(_filePath, StringTable.GetString(35428), ""), DevExpress.XtraRichEdit.DocumentFormat.Doc)
            configForm = New ConfigurationForm(EmbeddedData.ReadInt32(55816), _documentId)
            Orbit.Apply(configForm.Rtf, TypeHolder78.Apply(_filePath, StringTable.GetString(35428), ""))
            ControlEnabler.Apply(configForm.Rtf, EmbeddedData.ReadInt32(55820) <> 0)
            Falcon.Apply(configForm)
            ' On the matching result the new file is deleted and _filePath cleared.
            ' SaveCopyItemClick's existence check then fails, so it does nothing until a later
            ' save succeeds.
            If If(CInt(SharedHolder104.Apply(configForm)) = EmbeddedData.ReadInt32(55824), 1, 0) = EmbeddedData.ReadInt32(55828) Then
                FileDeleter.Delete(_filePath)
                _filePath = ""
            Else
                SlotHolder075.Apply(ToggleItem1, CType(EmbeddedData.ReadInt32(55832), Global.DevExpress.XtraBars.BarItemVisibility))
                SlotHolder075.Apply(NameEditItem, CType(EmbeddedData.ReadInt32(55836), Global.DevExpress.XtraBars.BarItemVisibility))
                SlotHolder075.Apply(ToggleItem2, CType(EmbeddedData.ReadInt32(55840), Global.DevExpress.XtraBars.BarItemVisibility))
                SharedHolder66.Apply(SharedHolder149.Apply(DocumentEditor))
            End If

        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub
    ''' <summary>
    ''' An empty or stale _filePath fails the existence check, so the handler does nothing without a
    ''' message.
    ''' </summary>
    Private Sub SaveCopyItemClick(sender As Object, e As Global.DevExpress.XtraBars.ItemClickEventArgs)
        If AccessFlags.FileExists(_filePath) Then
            ' The rewrite happens only when the user's answer differs from the stored cancel
            ' value.
            If CInt(MessageBoxHelper.ShowMessage(NickelHolder.Concat(_filePath, StringTable.GetString(317302)), CType(EmbeddedData.ReadInt32(55844), MsgBoxStyle), SessionSettings.Value)) = EmbeddedData.ReadInt32(55848) Then
                Return
            End If
            QueryHost.Apply(SharedHolder149.Apply(DocumentEditor), StringTable.GetString(317275))
            TypeHolder92.Apply(DocumentEditor, TypeHolder78.Apply(_filePath, StringTable.GetString(35428), ""), DevExpress.XtraRichEdit.DocumentFormat.Doc)
            SharedHolder66.Apply(SharedHolder149.Apply(DocumentEditor))
        End If
    End Sub
    Private Sub SetRecordValues(tbl As DataTable, pBackupCode As String, pBackupName As String)
        Dim matches As DataRow() = InstanceHolder71.Apply(tbl, TextFormatter.Concat(StringTable.GetString(317456), pBackupCode, StringTable.GetString(35428)))
        ' A row is appended only when the number of rows found for pBackupCode equals a stored
        ' count. Any other count leaves the table unchanged.
        If matches.Count() = EmbeddedData.ReadInt32(55852) Then
            Dim row As DataRow = RowCreator.Apply(tbl)

            RowFieldSetter.Apply(row, StringTable.GetString(317469), pBackupCode)
            RowFieldSetter.Apply(row, StringTable.GetString(9196), pBackupName)
            SharedHolder1342.Apply(SharedInstanceHolder062.Apply(tbl), row)
        End If
    End Sub
    Private Function FindFieldNames(text As String) As String()
        ' Each match is a bracketed run with at least one character and no inner bracket. For "[A]
        ' x [B] [A] [] [[C]]" this returns "[A]", "[B]" and "[C]", brackets kept, in order of
        ' first appearance. Duplicates are compared case-sensitively.
        Return System.Text.RegularExpressions.Regex.Matches(text, "\[[^\[\]]+\]").Cast(Of System.Text.RegularExpressions.Match)().Select(Function(m) m.Value).Distinct().ToArray()
    End Function
    Private Sub UpdateDocumentInfo(document As DevExpress.XtraRichEdit.API.Native.Document)
        Throw New NotSupportedException("RichEditRibbonForm.UpdateDocumentInfo: what the form shows of the loaded document is not part of the source.")
    End Sub
    Private Sub FormLoadHandler(sender As Object, e As EventArgs)
        BuildReport()
    End Sub

    ''' <summary>
    ''' NewDocument, Edit and Import are aliases for the values 1, 2 and 3. For example, Edit equals
    ''' OptionTwo, and ToString on such a value may return either name.
    ''' </summary>
    Public Enum DocumentMode
        OptionOne = 1
        OptionTwo
        OptionThree
        OptionFour
        OptionFive
        OptionSix
        OptionSeven
        OptionEight
        NewDocument = OptionOne
        Edit = OptionTwo
        Import = OptionThree
    End Enum
End Class
