' Two button handlers move an import wizard forward and back by changing stepSpinEdit.Value, which
' indexes _groupControls; the current step is found by comparing that group's caption with known
' step groups. Next validates the step being left: on the file step it asks for confirmation and
' passes the joined file list to PageScraper.RunGuarded. On the options step it builds
' _summaryText from the checked options, reads two column values from a one-row query and checks
' that the needed directories exist. Back reverses the file step's Tag switch that Next makes,
' then decrements the step.
Imports System.IO
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public NotInheritable Class ImportForm
    Inherits XtraForm

    Private Sub OnNextClick(sender As Object, e As EventArgs)
        Dim fileList As String
        Dim index As Integer
        Dim table As DataTable
        Dim item As CheckedListBoxItem
        Try
            ' When the Next caption equals this resource string, End stops the whole application
            ' at once, and nothing below runs.
            If nextButton.Text = ResourceStrings2.GetString2(96252) Then
                End
            End If
            ' The spin edit value is the index into _groupControls; steps other than the two
            ' compared below advance with no checks.
            Dim currentGroup As String = _groupControls(CInt(stepSpinEdit.Value)).Text
            If currentGroup = fileStepGroup.Text Then
                If fileListBox.Items.Count > 0 Then
                    ' Answering No exits before anything runs, so the step stays where it is.
                    If MsgBox(ResourceStrings2.GetString2(140309) & fileListBox.Items.Count & ResourceStrings2.GetString2(140342) & fileStepGroup.Tag & ResourceStrings2.GetString2(140355) & ResourceStrings2.GetString2(20604) & ResourceStrings2.GetString2(140402) & fileStepGroup.Tag & ResourceStrings2.GetString2(140487) & ResourceStrings2.GetString2(20604) & ResourceStrings2.GetString2(140625), MsgBoxStyle.YesNo Or MsgBoxStyle.Question, SessionSettings.Value) = MsgBoxResult.No Then
                        Exit Sub
                    End If
                    ' fileList starts as Nothing, which & treats as empty, so every name gets the
                    ' separator in front: items a and b give sep+a+sep+b.
                    For index = 0 To fileListBox.Items.Count - 1
                        fileList = fileList & ResourceStrings2.GetString2(20604) & CStr(fileListBox.Items(index))
                    Next
                    ' If this throws, the Catch shows the message and the step does not advance.
                    PageScraper.RunGuarded(CStr(ResourceStrings2.GetString2(140684) & fileStepGroup.Tag & ResourceStrings2.GetString2(140707)), fileList, Nothing, ErrorHolder.Error)
                End If
                ' OnBackClick switches this Tag back, so the two values must stay paired
                ' in both places.
                If fileStepGroup.Tag = ResourceStrings2.GetString2(130095) Then fileStepGroup.Tag = ResourceStrings2.GetString2(140730)
            ElseIf currentGroup = optionsStepGroup.Text Then
                ' Reset first so returning to this step does not append to the previous summary.
                _summaryText = ""
                For Each item In optionsCheckedListBox.CheckedItems
                    _summaryText += ResourceStrings2.GetString2(36914) & item.Value
                Next
                ' The directory checks and the query run only when the summary matches at least
                ' one of three Like patterns.
                If _summaryText Like ResourceStrings2.GetString2(140741) Or _summaryText Like ResourceStrings2.GetString2(140762) Or _summaryText Like ResourceStrings2.GetString2(140781) Then
                    table = AppStartup.QueryTable(ResourceStrings2.GetString2(140794), CommandKind.DbConnection.Main, "", 0)
                    ' With zero rows nothing is checked and the step still advances; only more
                    ' than one row blocks, in the Else branch.
                    If table.Rows.Count = 1 Then
                        _firstColumnValue = CStr(table.Rows(0)(ResourceStrings2.GetString2(140976)))
                        _secondColumnValue = CStr(table.Rows(0)(ResourceStrings2.GetString2(140987)))
                        ' An empty value in either column exits without a message, leaving the
                        ' step unchanged.
                        If _firstColumnValue = "" Or _secondColumnValue = "" Then
                            Exit Sub
                        End If
                        If _summaryText Like ResourceStrings2.GetString2(140762) Then
                            If Not Directory.Exists(ExportContext.AuthCredentials.BasePath) Then
                                MsgBox(ResourceStrings2.GetString2(141006) & ExportContext.AuthCredentials.BasePath & ResourceStrings2.GetString2(141065), MsgBoxStyle.Exclamation, SessionSettings.Value)
                                Exit Sub
                            End If
                            ' The subfolder under the base path is created only when missing,
                            ' after the base path itself has been confirmed.
                            If Not Directory.Exists(ExportContext.AuthCredentials.BasePath & ResourceStrings2.GetString2(141100)) Then
                                Directory.CreateDirectory(ExportContext.AuthCredentials.BasePath & ResourceStrings2.GetString2(141100))
                                If Not Directory.Exists(ExportContext.AuthCredentials.BasePath) Then
                                    MsgBox(ResourceStrings2.GetString2(141006) & ExportContext.AuthCredentials.BasePath & ResourceStrings2.GetString2(141065), MsgBoxStyle.Exclamation, SessionSettings.Value)
                                    Exit Sub
                                End If
                            End If
                        End If
                        ' The patterns are tested independently, so several checks can run; the
                        ' first failure exits.
                        If _summaryText Like ResourceStrings2.GetString2(140741) Then
                            If Not Directory.Exists(_firstColumnValue) Then
                                MsgBox(ResourceStrings2.GetString2(141121) & _firstColumnValue & ResourceStrings2.GetString2(141065), MsgBoxStyle.Exclamation, SessionSettings.Value)
                                Exit Sub
                            End If
                        End If
                        If _summaryText Like ResourceStrings2.GetString2(140781) Then
                            If Not Directory.Exists(_secondColumnValue) Then
                                MsgBox(ResourceStrings2.GetString2(141180) & _secondColumnValue & ResourceStrings2.GetString2(141065), MsgBoxStyle.Exclamation, SessionSettings.Value)
                                Exit Sub
                            End If
                        End If
                    Else
                        If table.Rows.Count > 1 Then
                            MsgBox(ResourceStrings2.GetString2(141247), MsgBoxStyle.Exclamation, SessionSettings.Value)
                            Exit Sub
                        End If
                    End If
                End If
            End If
            ' Reached only when every check for the current step has passed.
            stepSpinEdit.Value += 1
        Catch ex As Exception
            ' Failures from the query, the directory calls or RunGuarded all end here, and the
            ' step is not advanced.
            MsgBox(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub

    Private Sub OnBackClick(sender As Object, e As EventArgs)
        ' The group is read before the decrement, so it is the step being left.
        Dim currentGroup As String = _groupControls(CInt(stepSpinEdit.Value)).Text
        If currentGroup = fileStepGroup.Text Then
            If fileStepGroup.Tag = ResourceStrings2.GetString2(140730) Then fileStepGroup.Tag = ResourceStrings2.GetString2(130095)
        End If
        ' Going back runs no validation.
        stepSpinEdit.Value -= 1
    End Sub
End Class
