''' <summary>
''' Dialog for creating, editing or deleting one note record, tied to an owner picked in OwnerLookUp
''' and optionally to a task. The constructor stores the note and owner ids and sets button states.
''' The Load handler then fills the type list and, for an existing note, reads its fields and task
''' link from the database. Save and delete build command strings from the control values, run them
''' through AppStartup.ExecuteCommand, call SiteNoteSync.SyncWithMobileService with the current
''' ownerId and close the form. noteId picks the insert or update path, and ownerId follows the
''' lookup through its change handler.
''' </summary>
Public NotInheritable Class NoteEditForm
    Private noteId As Integer
    Private ownerId As Integer
    Private taskId As Integer = EmbeddedData.ReadInt32(77432)

    Public Sub New(ByVal id As Integer, Optional ByVal owner As Integer = 0)
        InitializeComponent()
        noteId = id
        ownerId = owner
        ' Delete visibility is set here first and may then be overridden below for notes whose id
        ' is under the stored threshold, so the order of these two assignments matters.
        DeleteButton.Visible = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(77436), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(77440), ExportContext.IconKind))
        SaveButton.Enabled = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(77444), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(77448), ExportContext.IconKind))
        ' Copies CreateTaskCheck's enabled state once at construction, and later changes to the
        ' check box do not update the button.
        ShowTaskButton.Enabled = CreateTaskCheck.Enabled
        ' This is only a default: the Load handler replaces it with the stored date when an
        ' existing note is read.
        DueDateEdit.DateTime = Now
        If noteId < EmbeddedData.ReadInt32(77452) Then DeleteButton.Visible = EmbeddedData.ReadInt32(77456) <> 0
        CreateTaskCheck.Visible = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(77460), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(77464), ExportContext.IconKind))
    End Sub

    ''' <summary>
    ''' Returns the memo control itself rather than its text, so callers read DescriptionMemo's
    ''' current contents after the dialog closes.
    ''' </summary>
    Public ReadOnly Property ResultText As DevExpress.XtraEditors.MemoEdit
        Get
            Return DescriptionMemo
        End Get
    End Property

    Public ReadOnly Property ResultValue As DevExpress.XtraEditors.DateEdit
        Get
            Return DueDateEdit
        End Get
    End Property

    Private Sub NoteEditForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim noteTable As DataTable
        Dim taskTable As DataTable
        If noteId < EmbeddedData.ReadInt32(77276) Then DueDateEdit.DateTime = Now
        PageScraper.ApplyGridSettings(OwnerLookUp, EmbeddedData.ReadInt32(77280))
        ' When an owner id above the stored threshold was passed in, the lookup is preselected and
        ' its ReadOnly flag is set from a stored value.
        If ownerId > EmbeddedData.ReadInt32(77284) Then
            ' Setting EditValue raises OwnerLookUp_EditValueChanged, which copies the value back
            ' into ownerId and updates ShowOnMobileCheck.
            OwnerLookUp.EditValue = ownerId
            OwnerLookUp.ReadOnly = EmbeddedData.ReadInt32(77288) <> 0
        End If
        NoteTypeCombo.Properties.Items.AddRange(New Object() {ResourceStrings2.GetString2(364194), ResourceStrings2.GetString2(80597), ResourceStrings2.GetString2(317734), ResourceStrings2.GetString2(317719), ResourceStrings2.GetString2(358877), ResourceStrings2.GetString2(11112), ResourceStrings2.GetString2(358909), ResourceStrings2.GetString2(15073), ResourceStrings2.GetString2(364215), ResourceStrings2.GetString2(358898)})
        If noteId > EmbeddedData.ReadInt32(77336) Then
            ' Both queries append noteId to a stored command prefix. This first query runs before
            ' the Try block, so only failures from the task query onwards reach the handler that
            ' disables saving.
            noteTable = AppStartup.QueryTable(ResourceStrings2.GetString2(364256) & CStr(noteId), CType(EmbeddedData.ReadInt32(77340), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(77344))
            Try
                taskTable = AppStartup.QueryTable(ResourceStrings2.GetString2(364333) & CStr(noteId), CType(EmbeddedData.ReadInt32(77348), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(77352))
                ' When the task query's row count matches the stored value, the note counts as
                ' linked to a task: taskId is read from noteTable and the visibility of both task
                ' controls is reset.
                If taskTable.Rows.Count = EmbeddedData.ReadInt32(77356) Then
                    taskId = CInt(CStr(noteTable.Rows(EmbeddedData.ReadInt32(77360))(ResourceStrings2.GetString2(20649))))
                    ShowTaskButton.Visible = ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(77364), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(77368), ExportContext.IconKind))
                    CreateTaskCheck.Visible = EmbeddedData.ReadInt32(77372) <> 0
                End If
                OwnerLookUp.EditValue = CStr(noteTable.Rows(EmbeddedData.ReadInt32(77376))("YIBF_NO"))
                NoteTypeCombo.Text = CStr(noteTable.Rows(EmbeddedData.ReadInt32(77380))(ResourceStrings2.GetString2(364467)))
                NoteTypeCombo.ReadOnly = EmbeddedData.ReadInt32(77384) <> 0
                DueDateEdit.DateTime = CDate(noteTable.Rows(EmbeddedData.ReadInt32(77388))(ResourceStrings2.GetString2(20593)))
                DescriptionMemo.Text = CStr(noteTable.Rows(EmbeddedData.ReadInt32(77392))(ResourceStrings2.GetString2(20632)))
                ShowOnMobileCheck.Checked = CBool(noteTable.Rows(EmbeddedData.ReadInt32(77396))(ResourceStrings2.GetString2(364480)))
                ' The show-on-open column can hold DBNull, and in that case the check box keeps
                ' its designer state instead of failing in CBool.
                If noteTable.Rows(EmbeddedData.ReadInt32(77400))(ResourceStrings2.GetString2(364507)) IsNot DBNull.Value Then
                    ShowOnOpenCheck.Checked = CBool(noteTable.Rows(EmbeddedData.ReadInt32(77408))(ResourceStrings2.GetString2(364507)))
                End If
            Catch ex As Exception
                ' Any failure while reading or converting the row disables saving, so a partly
                ' loaded form cannot be written back.
                SaveButton.Enabled = False
                MsgBox(ex.Message, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

#Region "KAYDET"
    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Dim description As String
        Dim showOnOpen As String
        Dim showOnMobile As String
        Dim noteType As String
        Dim resultId As Integer
        Dim dueDate As Date
        Dim ownerValue As String
        ' IIf evaluates both branches either way. Above the threshold, the lookup value is wrapped
        ' on both sides in the same string that is stripped from the type and description below;
        ' otherwise a fixed alternative string is used.
        ownerValue = CStr(IIf(OwnerLookUp.EditValue > EmbeddedData.ReadInt32(76996), ResourceStrings2.GetString2(35428) & OwnerLookUp.EditValue & ResourceStrings2.GetString2(35428), ResourceStrings2.GetString2(35431)))
        noteType = Replace(NoteTypeCombo.Text, ResourceStrings2.GetString2(35428), "")
        description = Replace(DescriptionMemo.Text, ResourceStrings2.GetString2(35428), "")
        dueDate = DueDateEdit.DateTime
        showOnMobile = CStr(IIf(ShowOnMobileCheck.Checked, ResourceStrings2.GetString2(21258), ResourceStrings2.GetString2(21255)))
        showOnOpen = CStr(IIf(ShowOnOpenCheck.Checked, ResourceStrings2.GetString2(21258), ResourceStrings2.GetString2(21255)))
        ' Checks run in this order: type, description, then due date. The first empty or too-early
        ' value shows a message, focuses its control, and nothing is written.
        If noteType = "" Then
            MsgBox(ResourceStrings2.GetString2(363407), CType(EmbeddedData.ReadInt32(77012), MsgBoxStyle))
            NoteTypeCombo.Focus()
        ElseIf description = "" Then
            MsgBox(ResourceStrings2.GetString2(359768), CType(EmbeddedData.ReadInt32(77024), MsgBoxStyle))
            DescriptionMemo.Focus()
        ElseIf dueDate < CDate(ResourceStrings2.GetString2(19924)) Then
            MsgBox(ResourceStrings2.GetString2(363450), CType(EmbeddedData.ReadInt32(77032), MsgBoxStyle))
            DueDateEdit.Focus()
        Else
            Dim commands(0) As String
            ' The update command ends with noteId, while the insert command carries no id.
            If noteId < EmbeddedData.ReadInt32(77040) Then 'KAYIT EKLE
                ' The insert records the logged-in user name, or a fixed string when that name is
                ' empty.
                commands(0) = ResourceStrings2.GetString2(363483) & ownerValue & ResourceStrings2.GetString2(42852) & noteType & ResourceStrings2.GetString2(40244) & CommandKind.FormatDate(dueDate, ResourceStrings2.GetString2(19945)) & ResourceStrings2.GetString2(40244) & description & ResourceStrings2.GetString2(62809) & showOnMobile & ResourceStrings2.GetString2(36914) & showOnOpen & ResourceStrings2.GetString2(36914) & IIf(ExportContext.AuthCredentials.LoginCredentials.UserName <> "", ExportContext.AuthCredentials.LoginCredentials.UserName, ResourceStrings2.GetString2(35431)) & ResourceStrings2.GetString2(43269)
            Else 'KAYIT GÜNCELLE
                commands(0) = ResourceStrings2.GetString2(363707) & ownerValue & ResourceStrings2.GetString2(363774) & noteType & ResourceStrings2.GetString2(322436) & CommandKind.FormatDate(dueDate, ResourceStrings2.GetString2(19945)) & ResourceStrings2.GetString2(363793) & showOnOpen & ResourceStrings2.GetString2(40351) & description & ResourceStrings2.GetString2(363828) & showOnMobile & ResourceStrings2.GetString2(185115) & CStr(noteId)
            End If
            resultId = AppStartup.ExecuteCommand(commands(0), CType(EmbeddedData.ReadInt32(77128), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(77132), "", Nothing, "", Nothing)
            ' A result below the stored threshold counts as failure: a message is shown and the
            ' form stays open for another try.
            If resultId < EmbeddedData.ReadInt32(77136) Then
                MsgBox(ResourceStrings2.GetString2(361978), CType(EmbeddedData.ReadInt32(77140), MsgBoxStyle))
            Else
                ' After an insert, resultId becomes noteId, so the optional task form below is
                ' linked to the new note.
                If noteId < EmbeddedData.ReadInt32(77144) Then noteId = resultId
                ' And evaluates both operands. A task form opens only when the check box is both
                ' visible and ticked, prefilled with owner, note id, description plus a suffix,
                ' and the due date.
                If CreateTaskCheck.Visible And CreateTaskCheck.Checked Then
                    Dim taskForm As DataEntryForm2
                    taskForm = New DataEntryForm2(EmbeddedData.ReadInt32(77148), ResourceStrings2.GetString2(131805), CInt(OwnerLookUp.EditValue), noteId, description & ResourceStrings2.GetString2(363861), DueDateEdit.DateTime)
                    taskForm.ShowDialog()
                End If
                ' ownerId here is whatever the lookup change handler last stored, which may differ
                ' from the value given to the constructor.
                SiteNoteSync.SyncWithMobileService(Me, ownerId, EmbeddedData.ReadInt32(77152) <> 0)
                DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
            End If
        End If
    End Sub
#End Region

#Region "KAYITSİL"
    Private Sub DeleteButton_Click(sender As Object, e As EventArgs) Handles DeleteButton.Click
        Dim resultId As Integer
        Dim commands(1) As String
        ' Deletion runs only in the Else branch, that is when the answer differs from the stored
        ' result value. A matching answer leaves everything unchanged.
        If MsgBox(ResourceStrings2.GetString2(363896), CType(EmbeddedData.ReadInt32(77216), MsgBoxStyle)) = CType(EmbeddedData.ReadInt32(77220), MsgBoxResult) Then
        Else
            commands(0) = ResourceStrings2.GetString2(363955) & CStr(noteId)
            commands(1) = ResourceStrings2.GetString2(364028) & CStr(noteId)
            ' Both delete commands are passed as an array with an empty single command, and each
            ' is keyed by noteId.
            resultId = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(77232), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(77236), "", Nothing, ResourceStrings2.GetString2(364158), commands)
            If resultId < EmbeddedData.ReadInt32(77240) Then
                MsgBox(ResourceStrings2.GetString2(362517), CType(EmbeddedData.ReadInt32(77244), MsgBoxStyle))
            Else
                SiteNoteSync.SyncWithMobileService(Me, ownerId, EmbeddedData.ReadInt32(77248) <> 0)
                MsgBox(ResourceStrings2.GetString2(364171), CType(EmbeddedData.ReadInt32(77252), MsgBoxStyle))
                DialogResult = CType(EmbeddedData.ReadInt32(77256), DialogResult)
                Me.Close()
            End If
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Closes without saving and without setting DialogResult here.
    ''' </summary>
    Private Sub ExitButton_Click(sender As Object, e As EventArgs) Handles ExitButton.Click
        Me.Close()
    End Sub

    Private Sub OwnerLookUp_EditValueChanged(sender As Object, e As EventArgs) Handles OwnerLookUp.EditValueChanged
        Try
            ' Keeps ownerId in step with the lookup. If the value cannot be converted, the
            ' exception is ignored, and the previous ownerId and check box visibility remain.
            ownerId = CInt(OwnerLookUp.EditValue)
            If OwnerLookUp.EditValue > EmbeddedData.ReadInt32(77260) Then
                ShowOnMobileCheck.Visible = EmbeddedData.ReadInt32(77268) <> 0
            Else
                ShowOnMobileCheck.Visible = EmbeddedData.ReadInt32(77272) <> 0
            End If
        Catch ex As Exception
        End Try
    End Sub

#Region "GOREVİ GÖSTER"
    Private Sub ShowTaskButton_Click(sender As Object, e As EventArgs) Handles ShowTaskButton.Click
        Dim taskForm As DataEntryForm2
        ' Opens the task form for this note with empty text and Date.MinValue, unlike the save
        ' path, which passes the description and due date.
        taskForm = New DataEntryForm2(EmbeddedData.ReadInt32(77412), ResourceStrings2.GetString2(131805), CInt(OwnerLookUp.EditValue), noteId, "", Date.MinValue)
        taskForm.ShowDialog()
        ' When the task form returns the stored result, the task link is reset locally: both task
        ' controls get stored visibility values and taskId takes a stored value.
        If taskForm.DialogResult = CType(EmbeddedData.ReadInt32(77416), DialogResult) Then
            ShowTaskButton.Visible = EmbeddedData.ReadInt32(77420) <> 0
            CreateTaskCheck.Visible = EmbeddedData.ReadInt32(77424) <> 0
            taskId = EmbeddedData.ReadInt32(77428)
        End If
    End Sub
#End Region
End Class
