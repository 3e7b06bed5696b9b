Public NotInheritable Class SampleReportForm
    Dim sampleId As Integer
    Dim recordId As Integer
    Dim taskId As Integer

    Public Sub New(id As Integer, Optional selectedSampleId As Integer = 0)

        'Bu çağrı Windows Form Tasarımcısı için gereklidir.
        InitializeComponent()

        ' InitializeComponent() çağrısından sonra ilk eklenecek kodu yapın.
        recordId = id
        sampleId = selectedSampleId
        PageScraper.ApplyGridSettings(SampleLookUp, selectedSampleId)
        PageScraper.ConfigureLookUpEdit(LaboratoryLookUp, CType(EmbeddedData.ReadInt32(87360), SiteNoteSync.Severity))
        If selectedSampleId > EmbeddedData.ReadInt32(87364) Then
            SampleLookUp.EditValue = sampleId
            SampleLookUp.Enabled = EmbeddedData.ReadInt32(87368) <> 0
        End If
        If recordId < EmbeddedData.ReadInt32(87372) Then
            DeleteButton.Enabled = EmbeddedData.ReadInt32(87376) <> 0
        Else
            DeleteButton.Enabled = DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(87380), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(87384), DocumentFormatEnum.IconKind))
        End If
        If recordId < EmbeddedData.ReadInt32(87388) Then
            CreateTaskCheckEdit.Enabled = DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(87392), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(87396), DocumentFormatEnum.IconKind))
        End If
        ShowTaskButton.Enabled = CreateTaskCheckEdit.Checked
        ReportDateEdit.DateTime = Date.Now
    End Sub

    Private Sub SampleReportForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim recordTable As DataTable
        If recordId < EmbeddedData.ReadInt32(86920) Then
            ReportDateEdit.DateTime = Date.Now
        End If
        PageScraper.ApplyGridSettings(SampleLookUp, EmbeddedData.ReadInt32(86924))
        If sampleId > EmbeddedData.ReadInt32(86928) Then
            SampleLookUp.EditValue = sampleId
            SampleLookUp.Enabled = EmbeddedData.ReadInt32(86932) <> 0
        End If
        If recordId > EmbeddedData.ReadInt32(86936) Then
            recordTable = AppStartup.QueryTable(StringTable.GetString2(378183) & recordId, CType(EmbeddedData.ReadInt32(86940), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(86944))
            Try
                Dim taskTable As DataTable = AppStartup.QueryTable(StringTable.GetString2(378272) & recordId, CType(EmbeddedData.ReadInt32(86948), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(86952))
                If taskTable.Rows.Count = EmbeddedData.ReadInt32(86956) Then
                    taskId = CInt(recordTable.Rows(EmbeddedData.ReadInt32(86960))(StringTable.GetString2(20649)).ToString())
                    ShowTaskButton.Enabled = DocumentFormatEnum.IsAllowed(CType(EmbeddedData.ReadInt32(86964), DocumentFormatEnum.ButtonKind), CType(EmbeddedData.ReadInt32(86968), DocumentFormatEnum.IconKind))
                    CreateTaskCheckEdit.Enabled = EmbeddedData.ReadInt32(86972) <> 0
                End If
                SampleLookUp.EditValue = recordTable.Rows(EmbeddedData.ReadInt32(86976))(StringTable.GetString2(16747)).ToString()
                If recordTable.Rows(EmbeddedData.ReadInt32(86980))(StringTable.GetString2(375840)) IsNot DBNull.Value Then LaboratoryLookUp.EditValue = recordTable.Rows(EmbeddedData.ReadInt32(86988))(StringTable.GetString2(375840))
                If recordTable.Rows(EmbeddedData.ReadInt32(86992))(StringTable.GetString2(54795)) IsNot DBNull.Value Then SampleTypeComboBox.Text = recordTable.Rows(EmbeddedData.ReadInt32(87000))(StringTable.GetString2(54795)).ToString()
                ReportNumberEdit.Text = recordTable.Rows(EmbeddedData.ReadInt32(87004))(StringTable.GetString2(370989)).ToString()
                ReportDateEdit.DateTime = CDate(recordTable.Rows(EmbeddedData.ReadInt32(87008))(StringTable.GetString2(20593)))
                If recordTable.Rows(EmbeddedData.ReadInt32(87012))(StringTable.GetString2(20632)) IsNot DBNull.Value Then DescriptionMemo.Text = recordTable.Rows(EmbeddedData.ReadInt32(87020))(StringTable.GetString2(20632)).ToString()
                If recordTable.Rows(EmbeddedData.ReadInt32(87024))(StringTable.GetString2(371088)) IsNot DBNull.Value Then BasisTextEdit.Text = CStr(recordTable.Rows(EmbeddedData.ReadInt32(87032))(StringTable.GetString2(371088)))
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub SampleLookUp_EditValueChanged(sender As Object, e As EventArgs) Handles SampleLookUp.EditValueChanged
        Try
            sampleId = CInt(SampleLookUp.EditValue)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DeleteButton_Click(sender As Object, e As EventArgs) Handles DeleteButton.Click
        Dim result As Integer
        Dim values(EmbeddedData.ReadInt32(86876) - 1) As String
        If MsgBox(StringTable.GetString2(377857), CType(EmbeddedData.ReadInt32(86880), MsgBoxStyle)) <> EmbeddedData.ReadInt32(86884) Then
            values(EmbeddedData.ReadInt32(86888)) = StringTable.GetString2(377920) & recordId
            values(EmbeddedData.ReadInt32(86892)) = StringTable.GetString2(378005) & recordId
            result = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(86896), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(86900), "", Nothing, StringTable.GetString2(378139), values)
            If result < EmbeddedData.ReadInt32(86904) Then
                MsgBox(StringTable.GetString2(362517), CType(EmbeddedData.ReadInt32(86908), MsgBoxStyle))
            Else
                MsgBox(StringTable.GetString2(378156), CType(EmbeddedData.ReadInt32(86912), MsgBoxStyle))
                Me.DialogResult = CType(EmbeddedData.ReadInt32(86916), DialogResult)
                Me.Close()
            End If
        End If
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub

    Private Sub ShowTaskButton_Click(sender As Object, e As EventArgs) Handles ShowTaskButton.Click
        Dim taskForm As New DataEntryForm2(EmbeddedData.ReadInt32(87036), StringTable.GetString2(11625), CInt(SampleLookUp.EditValue), recordId, "", Date.MinValue)
        taskForm.ShowDialog()
        If taskForm.DialogResult = EmbeddedData.ReadInt32(87040) Then
            ShowTaskButton.Enabled = EmbeddedData.ReadInt32(87044) <> 0
            CreateTaskCheckEdit.Enabled = EmbeddedData.ReadInt32(87048) <> 0
            taskId = EmbeddedData.ReadInt32(87052)
        End If
    End Sub

    Private Sub SaveButton_Click(sender As Object, e As EventArgs) Handles SaveButton.Click
        Dim descriptionValue As String
        Dim laboratoryValue As String
        Dim basisValue As String
        Dim reportNumberValue As String
        Dim result As Integer
        Dim commands() As String
        Dim dateValue As String
        Dim typeValue As String
        Dim sampleValue As String
        Dim taskForm As DataEntryForm2
        If LaboratoryLookUp.EditValue = EmbeddedData.ReadInt32(87056) Then
            MsgBox(StringTable.GetString2(378410), CType(EmbeddedData.ReadInt32(87064), MsgBoxStyle))
            LaboratoryLookUp.Focus()
        ElseIf Date.Compare(ReportDateEdit.DateTime, CDate(StringTable.GetString2(321979))) < EmbeddedData.ReadInt32(87068) Then
            MsgBox(StringTable.GetString2(378455), CType(EmbeddedData.ReadInt32(87072), MsgBoxStyle))
            ReportDateEdit.Focus()
        ElseIf Replace(DescriptionMemo.Text, StringTable.GetString2(35428), "") = "" Then
            MsgBox(StringTable.GetString2(59720), CType(EmbeddedData.ReadInt32(87084), MsgBoxStyle))
            DescriptionMemo.Focus()
        Else
            sampleValue = CStr(IIf(SampleLookUp.EditValue <> EmbeddedData.ReadInt32(87088), StringTable.GetString2(35428) & SampleLookUp.EditValue & StringTable.GetString2(35428), StringTable.GetString2(35431)))
            laboratoryValue = CStr(LaboratoryLookUp.EditValue)
            dateValue = StringTable.GetString2(35428) & AccessFlags.FormatDate(ReportDateEdit.DateTime, StringTable.GetString2(19945)) & StringTable.GetString2(35428)
            typeValue = StringTable.GetString2(35428) & Replace(SampleTypeComboBox.Text, StringTable.GetString2(35428), "") & StringTable.GetString2(35428)
            reportNumberValue = CStr(IIf(ReportNumberEdit.Text <> "", StringTable.GetString2(35428) & Replace(ReportNumberEdit.Text, StringTable.GetString2(35428), "") & StringTable.GetString2(35428), StringTable.GetString2(35431)))
            basisValue = CStr(IIf(BasisTextEdit.Text <> "", StringTable.GetString2(35428) & Replace(BasisTextEdit.Text, StringTable.GetString2(36914), StringTable.GetString2(48356)) & StringTable.GetString2(35428), StringTable.GetString2(35431)))
            descriptionValue = CStr(IIf(DescriptionMemo.Text <> "", StringTable.GetString2(35428) & Replace(DescriptionMemo.Text, StringTable.GetString2(35428), "") & StringTable.GetString2(35428), StringTable.GetString2(35431)))
            ReDim commands(EmbeddedData.ReadInt32(87132) - 1)
            If recordId < EmbeddedData.ReadInt32(87136) Then
                commands(EmbeddedData.ReadInt32(87140)) = StringTable.GetString2(378502) & sampleValue & StringTable.GetString2(36914) & laboratoryValue & StringTable.GetString2(36914) & dateValue & StringTable.GetString2(36914) & descriptionValue & StringTable.GetString2(36914) & typeValue & StringTable.GetString2(36914) & reportNumberValue & StringTable.GetString2(36914) & basisValue & StringTable.GetString2(43269)
            Else
                commands(EmbeddedData.ReadInt32(87208)) = StringTable.GetString2(378686) & laboratoryValue & StringTable.GetString2(361465) & dateValue & StringTable.GetString2(361480) & descriptionValue & StringTable.GetString2(361454) & typeValue & StringTable.GetString2(378763) & reportNumberValue & StringTable.GetString2(376974) & basisValue & StringTable.GetString2(185115) & recordId
            End If
            result = AppStartup.ExecuteCommand(commands(EmbeddedData.ReadInt32(87272)), CType(EmbeddedData.ReadInt32(87276), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(87280), "", Nothing, "", Nothing)
            If result < EmbeddedData.ReadInt32(87284) Then
                MsgBox(StringTable.GetString2(361978), CType(EmbeddedData.ReadInt32(87288), MsgBoxStyle))
            Else
                If recordId < EmbeddedData.ReadInt32(87292) Then recordId = result
                If CreateTaskCheckEdit.Checked And CreateTaskCheckEdit.Enabled Then
                    taskForm = New DataEntryForm2(EmbeddedData.ReadInt32(87296), StringTable.GetString2(11625), CInt(SampleLookUp.EditValue), recordId, Replace(DescriptionMemo.Text, StringTable.GetString2(35428), "") & StringTable.GetString2(378782), ReportDateEdit.DateTime)
                    taskForm.ShowDialog()
                End If
                Me.DialogResult = CType(EmbeddedData.ReadInt32(87300), DialogResult)
                Me.Close()
            End If
        End If
    End Sub
End Class
