Option Compare Text

Partial Public NotInheritable Class ImportForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs the checks chosen by the patterns _summaryText matches, marking each step as it
    ''' completes. The chain ends at the first check whose 0/1 result equals its stored value.
    ''' </summary>
    Private Function ValidateEntries() As Boolean
        Dim o As Boolean
        Dim q As Integer
        Try
            ' Both buttons are set before any check runs. No return path in this method sets them
            ' again, so they keep this state whatever the outcome.
            startButton.Enabled = EmbeddedData.ReadInt32(30536) <> 0
            closeButton.Enabled = EmbeddedData.ReadInt32(30540) <> 0

            ' Option Compare Text makes every Like test here case-insensitive. The blocks are not
            ' exclusive: each one whose pattern matches _summaryText runs in file order, so this
            ' order is the order of the checks.
            If _summaryText Like StringTable.GetString2(143144) Then
                lblStep1.Font = New Font(lblStep1.Font, CType(EmbeddedData.ReadInt32(30552), FontStyle))
                lblStep2.Font = New Font(lblStep2.Font, CType(EmbeddedData.ReadInt32(30556), FontStyle))
                ' One call decides steps 1 and 2 together, so both labels are restyled first and
                ' both get the same mark.
                o = ConfirmSaveChanges()
                SetStatusIndicator(picStep1, lblStep1, o, StringTable.GetString2(143181))
                SetStatusIndicator(picStep2, lblStep2, o, StringTable.GetString2(143236))
                ' If(o, 1, 0) turns the result into 0 or 1 before the compare, so a stored value
                ' outside 0 and 1 never matches and the chain would go on past this check. The
                ' same form is used after every check below.
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30560) Then
                    Return EmbeddedData.ReadInt32(30564) <> 0
                End If
                lblStep3.Font = New Font(lblStep3.Font, CType(EmbeddedData.ReadInt32(30568), FontStyle))
                o = ConfirmDiscardChanges()
                SetStatusIndicator(picStep3, lblStep3, o, StringTable.GetString2(143291))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30572) Then
                    Return EmbeddedData.ReadInt32(30576) <> 0
                End If
            End If

            If _summaryText Like StringTable.GetString2(143354) Then
                lblStep4.Font = New Font(lblStep4.Font, CType(EmbeddedData.ReadInt32(30584), FontStyle))
                o = ConfirmOverwriteFile()
                SetStatusIndicator(picStep4, lblStep4, o, StringTable.GetString2(143371))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30588) Then
                    Return EmbeddedData.ReadInt32(30592) <> 0
                End If
            End If

            If _summaryText Like StringTable.GetString2(143428) Then
                lblStep5.Font = New Font(lblStep5.Font, CType(EmbeddedData.ReadInt32(30600), FontStyle))
                o = ConfirmDeleteRecord()
                SetStatusIndicator(picStep5, lblStep5, o, StringTable.GetString2(143461))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30604) Then
                    Return EmbeddedData.ReadInt32(30608) <> 0
                End If
            End If

            If _summaryText Like StringTable.GetString2(143524) Then
                lblStep6.Font = New Font(lblStep6.Font, CType(EmbeddedData.ReadInt32(30616), FontStyle))
                o = ConfirmExportData()
                SetStatusIndicator(picStep6, lblStep6, o, StringTable.GetString2(143551))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30620) Then
                    Return EmbeddedData.ReadInt32(30624) <> 0
                End If
            End If

            If _summaryText Like StringTable.GetString2(143618) Then
                lblStep7.Font = New Font(lblStep7.Font, CType(EmbeddedData.ReadInt32(30632), FontStyle))
                o = ConfirmImportData()
                SetStatusIndicator(picStep7, lblStep7, o, StringTable.GetString2(143637))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30636) Then
                    Return EmbeddedData.ReadInt32(30640) <> 0
                End If
                ' Both checks in this block share picStep7 and lblStep7. The second call
                ' overwrites the first mark, so the label shows the first check's result only when
                ' that check stops the chain.
                lblStep7.Font = New Font(lblStep7.Font, CType(EmbeddedData.ReadInt32(30644), FontStyle))
                o = ConfirmResetSettings()
                SetStatusIndicator(picStep7, lblStep7, o, StringTable.GetString2(143696))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30648) Then
                    Return EmbeddedData.ReadInt32(30652) <> 0
                End If
            End If

            If _summaryText Like StringTable.GetString2(143769) Then
                lblStep8.Font = New Font(lblStep8.Font, CType(EmbeddedData.ReadInt32(30660), FontStyle))
                o = ValidateEntries2()
                SetStatusIndicator(picStep8, lblStep8Status, o, StringTable.GetString2(143792))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30664) Then
                    Return EmbeddedData.ReadInt32(30668) <> 0
                End If
            End If

            If _summaryText Like StringTable.GetString2(143843) Then
                lblStep8.Font = New Font(lblStep8.Font, CType(EmbeddedData.ReadInt32(30676), FontStyle))
                o = TestConnection()
                SetStatusIndicator(picStep9, lblStep9Status, o, StringTable.GetString2(143880))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30680) Then
                    Return EmbeddedData.ReadInt32(30684) <> 0
                End If
            End If

            If _summaryText Like StringTable.GetString2(143933) Then
                lblStep10.Font = New Font(lblStep10.Font, CType(EmbeddedData.ReadInt32(30692), FontStyle))
                o = ConfirmCloseForm()
                SetStatusIndicator(picStep10, lblStep10, o, StringTable.GetString2(143944))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30696) Then
                    Return EmbeddedData.ReadInt32(30700) <> 0
                End If
            End If

            ' This pattern is tested again before step 17. When it matches, ConfirmApplyUpdate and
            ' ImportRecords2 both run, and any blocks matched between them run in between.
            If _summaryText Like StringTable.GetString2(140762) Then
                lblStep11.Font = New Font(lblStep11.Font, CType(EmbeddedData.ReadInt32(30708), FontStyle))
                o = ConfirmApplyUpdate()
                SetStatusIndicator(picStep11, lblStep11, o, StringTable.GetString2(144001))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30712) Then
                    Return EmbeddedData.ReadInt32(30716) <> 0
                End If
            End If

            If _summaryText Like StringTable.GetString2(144060) Then
                lblStep12.Font = New Font(lblStep12.Font, CType(EmbeddedData.ReadInt32(30724), FontStyle))
                o = ConfirmRemoveItem()
                SetStatusIndicator(picStep12, lblStep12, o, StringTable.GetString2(144075))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30728) Then
                    Return EmbeddedData.ReadInt32(30732) <> 0
                End If
            End If

            If _summaryText Like StringTable.GetString2(144130) Then
                lblStep13.Font = New Font(lblStep13.Font, CType(EmbeddedData.ReadInt32(30740), FontStyle))
                o = ConfirmCancelOperation()
                SetStatusIndicator(picStep13, lblStep13, o, StringTable.GetString2(144147))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30744) Then
                    Return EmbeddedData.ReadInt32(30748) <> 0
                End If
            End If

            If _summaryText Like StringTable.GetString2(144204) Then
                lblStep14.Font = New Font(lblStep14.Font, CType(EmbeddedData.ReadInt32(30756), FontStyle))
                o = ConfirmRestartApplication()
                SetStatusIndicator(picStep14, lblStep14, o, StringTable.GetString2(144223))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30760) Then
                    Return EmbeddedData.ReadInt32(30764) <> 0
                End If
            End If

            If _summaryText Like StringTable.GetString2(144284) Then
                lblStep15.Font = New Font(lblStep15.Font, CType(EmbeddedData.ReadInt32(30772), FontStyle))
                o = ValidateInputs()
                SetStatusIndicator(picStep15, lblStep15, o, StringTable.GetString2(144315))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30776) Then
                    Return EmbeddedData.ReadInt32(30780) <> 0
                End If
            End If

            If _summaryText Like StringTable.GetString2(140741) Then
                lblStep16.Font = New Font(lblStep16.Font, CType(EmbeddedData.ReadInt32(30788), FontStyle))
                o = ImportRecords3()
                SetStatusIndicator(picStep16, lblStep16, o, StringTable.GetString2(144388))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30792) Then
                    Return EmbeddedData.ReadInt32(30796) <> 0
                End If
                lblStep16.Font = New Font(lblStep16.Font, CType(EmbeddedData.ReadInt32(30800), FontStyle))
                o = ImportRecords()
                SetStatusIndicator(picStep16, lblStep16, o, StringTable.GetString2(144441))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30804) Then
                    Return EmbeddedData.ReadInt32(30808) <> 0
                End If
            End If

            If _summaryText Like StringTable.GetString2(140762) Then
                lblStep17.Font = New Font(lblStep17.Font, CType(EmbeddedData.ReadInt32(30816), FontStyle))
                o = ImportRecords2()
                SetStatusIndicator(picStep17, lblStep17, o, StringTable.GetString2(144441))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30820) Then
                    Return EmbeddedData.ReadInt32(30824) <> 0
                End If
            End If

            If _summaryText Like StringTable.GetString2(140781) Then
                lblStep18.Font = New Font(lblStep18.Font, CType(EmbeddedData.ReadInt32(30832), FontStyle))
                o = ProcessSourceLines()
                SetStatusIndicator(picStep18, lblStep18, o, StringTable.GetString2(144494))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30836) Then
                    Return EmbeddedData.ReadInt32(30840) <> 0
                End If
            End If

            If _summaryText Like StringTable.GetString2(144545) Then
                lblStep19.Font = New Font(lblStep19.Font, CType(EmbeddedData.ReadInt32(30848), FontStyle))
                o = ExportReport()
                SetStatusIndicator(picStep19, lblStep19, o, StringTable.GetString2(144568))
                If If(o, 1, 0) = EmbeddedData.ReadInt32(30852) Then
                    Return EmbeddedData.ReadInt32(30856) <> 0
                End If
            End If

            ' This runs only after every matched check has passed. Its integer result is compared
            ' below with a stored threshold.
            q = AppStartup.ExecuteCommand(StringTable.GetString2(144629), EmbeddedData.ReadInt32(30860), "", EmbeddedData.ReadInt32(30864), "", Nothing, "", DefaultOptions.Value)
            If q < EmbeddedData.ReadInt32(30868) Then
                ' The message box is modal, so the user must close the warning before this method
                ' returns its result.
                MsgBox(StringTable.GetString2(144765), StringTable.GetString2(20604), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(30872) <> 0
            End If
            ' Reached only when no matched check stopped the chain and the count met the
            ' threshold. When no pattern matches, only the query decides the result.
            Return EmbeddedData.ReadInt32(30876) <> 0
        Catch ex As Exception
            Return EmbeddedData.ReadInt32(30880) <> 0
        End Try
    End Function
End Class
