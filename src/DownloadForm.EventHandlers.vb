' Handles the events of a stepped download form: a popup menu check, a mode selector that relabels
' an input field, a step handler that shows one of four step panels, and the progress and
' completion callbacks of a System.Net download. ProgressLabel's text is the shared step value.
' UpdateProgressLabel and the third step change that value by stored amounts, OnDownloadCompleted
' can reset it, and ApplyControlStates reads it to choose a panel. _downloadedFile ties the
' download to its completion check.
Imports System.ComponentModel
Imports System.Net
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Public NotInheritable Class DownloadForm
    Inherits XtraForm

    ''' <summary>
    ''' OnDownloadCompleted checks for a file at this path before showing a result, so it must hold
    ''' the target path by the time the download finishes.
    ''' </summary>
    Private _downloadedFile As String

    ''' <summary>
    ''' For each menu item, compares a value read from ModeSelector with a stored number and, on a
    ''' match, passes the menu's item collection to SlotHolder085. The condition does not use the
    ''' loop variable, so the outcome is the same for every item.
    ''' </summary>
    Private Sub OnPopupMenuBeforeShow(ByVal sender As Object, ByVal e As BeforeShowMenuEventArgs)
        For Each item As DXMenuItem In ControlCollectionHelper.Invoke(SharedHolder1482.Invoke(e))
            If EqualityHelper.Invoke(ModeSelector) = EmbeddedData.ReadInt32(18220) Then
                SlotHolder085.Invoke(ControlCollectionHelper.Invoke(SharedHolder1482.Invoke(e)))
            End If
        Next
    End Sub

    ''' <summary>
    ''' Turns the label text into a number with SharedHolder872, subtracts a stored double, and
    ''' writes the result back as text, so the next ApplyControlStates call reads the new value.
    ''' </summary>
    Private Sub UpdateProgressLabel(ByVal sender As Object, ByVal e As EventArgs)
        Dim label As LabelControl = ProgressLabel
        InstanceHolder332.Invoke(label, ApiEndpoints.Invoke(SharedHolder872.Invoke(PhotoHolder085.Invoke(label)) - EmbeddedData.ReadDouble(18228)))
    End Sub

    Private Sub ApplyControlStates(ByVal sender As Object, ByVal e As EventArgs)
        Dim state As String
        ' All four panels are set first from their own stored flags, so the branch below starts
        ' from a known state.
        SlotHolderSetAllowClose(StepPanel1, EmbeddedData.ReadInt32(18236) <> 0)
        SlotHolderSetAllowClose(StepPanel2, EmbeddedData.ReadInt32(18240) <> 0)
        SlotHolderSetAllowClose(StepPanel3, EmbeddedData.ReadInt32(18244) <> 0)
        SlotHolderSetAllowClose(StepPanel4, EmbeddedData.ReadInt32(18248) <> 0)
        ' ProgressLabel's text doubles as the step state: this method reads it, while
        ' UpdateProgressLabel and the setup branches change it.
        state = PhotoHolder085.Invoke(ProgressLabel)
        Dim label As LabelControl
        ' Each branch compares the state text with a stored number turned into text, using
        ' SharedHolder048 with a stored flag as its third argument. The first match wins. A state
        ' that matches none leaves only the settings above in place.
        If SharedHolder048.Invoke(state, InstanceHolder02.Invoke(EmbeddedData.ReadInt32(18252)), EmbeddedData.ReadInt32(18256) <> 0) = EmbeddedData.ReadInt32(18260) Then
            ControlEnabler.Invoke(ActionButton, EmbeddedData.ReadInt32(18264) <> 0)
            SlotHolderSetAllowClose(StepPanel1, EmbeddedData.ReadInt32(18268) <> 0)
        ElseIf SharedHolder048.Invoke(state, InstanceHolder02.Invoke(EmbeddedData.ReadInt32(18272)), EmbeddedData.ReadInt32(18276) <> 0) = EmbeddedData.ReadInt32(18280) Then
            ' Steps two to four copy the value PhotoHolder035 reads from StepPanel1 onto their own
            ' panel before setting its visibility.
            SharedHolder058.Invoke(StepPanel2, PhotoHolder035.Invoke(StepPanel1))
            SlotHolderSetAllowClose(StepPanel2, EmbeddedData.ReadInt32(18284) <> 0)
        ElseIf SharedHolder048.Invoke(state, InstanceHolder02.Invoke(EmbeddedData.ReadInt32(18288)), EmbeddedData.ReadInt32(18292) <> 0) = EmbeddedData.ReadInt32(18296) Then
            SharedHolder058.Invoke(StepPanel3, PhotoHolder035.Invoke(StepPanel1))
            SlotHolderSetAllowClose(StepPanel3, EmbeddedData.ReadInt32(18300) <> 0)
            ' The mode decides whether the cleaned path goes to SetUpDatabase or to
            ' ReportDownloadResult.
            If PopoverHost.Invoke(StreamPoolHost.Invoke(ModeSelector), StringTable.GetString(14219), EmbeddedData.ReadInt32(18304) <> 0) Then
                ' TypeHolder78 replaces four table strings in PathEdit's text with empty strings
                ' before the path is passed on. The other branch repeats the same chain, so any
                ' change to this cleaning must be made in both. ProgressLabel changes only when
                ' the call returns True.
                If Me.SetUpDatabase(TypeHolder78.Invoke(TypeHolder78.Invoke(TypeHolder78.Invoke(TypeHolder78.Invoke(ReaderHost.Invoke(PathEdit), StringTable.GetString(35428), ""), StringTable.GetString(96991), ""), StringTable.GetString(36914), ""), StringTable.GetString(48356), "")) Then
                    label = ProgressLabel
                    ' Adds a stored double to the number in ProgressLabel, so the next
                    ' ApplyControlStates call sees a different step.
                    InstanceHolder332.Invoke(label, ApiEndpoints.Invoke(SharedHolder872.Invoke(PhotoHolder085.Invoke(label)) + EmbeddedData.ReadDouble(18308)))
                End If
            Else
                If Me.ReportDownloadResult(TypeHolder78.Invoke(TypeHolder78.Invoke(TypeHolder78.Invoke(TypeHolder78.Invoke(ReaderHost.Invoke(PathEdit), StringTable.GetString(35428), ""), StringTable.GetString(96991), ""), StringTable.GetString(36914), ""), StringTable.GetString(48356), "")) Then
                    label = ProgressLabel
                    InstanceHolder332.Invoke(label, ApiEndpoints.Invoke(SharedHolder872.Invoke(PhotoHolder085.Invoke(label)) + EmbeddedData.ReadDouble(18316)))
                End If
            End If
        ElseIf SharedHolder048.Invoke(state, InstanceHolder02.Invoke(EmbeddedData.ReadInt32(18324)), EmbeddedData.ReadInt32(18328) <> 0) = EmbeddedData.ReadInt32(18332) Then
            ' The last step shows StepPanel4, sets both buttons' visibility from stored flags and
            ' gives CaptionButton new text from the string table.
            SharedHolder058.Invoke(StepPanel4, PhotoHolder035.Invoke(StepPanel1))
            SlotHolderSetAllowClose(StepPanel4, EmbeddedData.ReadInt32(18336) <> 0)
            SlotHolderSetAllowClose(ActionButton, EmbeddedData.ReadInt32(18340) <> 0)
            SlotHolderSetAllowClose(SecondaryButton, EmbeddedData.ReadInt32(18344) <> 0)
            SharedHolder53.Invoke(CaptionButton, StringTable.GetString(96252))
        End If
    End Sub

    ''' <summary>
    ''' Both option controls are first set from stored flags. Three known selections then each set a
    ''' character on InputEdit and change InputLabel's text. Only the second selection sets the
    ''' option controls again. Any other selection keeps the first settings.
    ''' </summary>
    Private Sub RefreshButtonStates(ByVal sender As Object, ByVal e As EventArgs)
        SlotHolderSetAllowClose(OptionControl1, EmbeddedData.ReadInt32(18348) <> 0)
        SlotHolderSetAllowClose(OptionControl2, EmbeddedData.ReadInt32(18352) <> 0)
        Dim selected As Object = StreamPoolHost.Invoke(ModeSelector)
        If PopoverHost.Invoke(selected, StringTable.GetString(95356), EmbeddedData.ReadInt32(18356) <> 0) Then
            SlotHolder094.Invoke(InstanceHolder1162.Invoke(InputEdit), ChrW(EmbeddedData.ReadInt32(18360)))
            InstanceHolder332.Invoke(InputLabel, StringTable.GetString(95335))
        ElseIf PopoverHost.Invoke(selected, StringTable.GetString(95517), EmbeddedData.ReadInt32(18364) <> 0) Then
            SlotHolder094.Invoke(InstanceHolder1162.Invoke(InputEdit), ChrW(EmbeddedData.ReadInt32(18368)))
            InstanceHolder332.Invoke(InputLabel, StringTable.GetString(96994))
            SlotHolderSetAllowClose(OptionControl1, EmbeddedData.ReadInt32(18372) <> 0)
            SlotHolderSetAllowClose(OptionControl2, EmbeddedData.ReadInt32(18376) <> 0)
        ElseIf PopoverHost.Invoke(selected, StringTable.GetString(14219), EmbeddedData.ReadInt32(18380) <> 0) Then
            SlotHolder094.Invoke(InstanceHolder1162.Invoke(InputEdit), ChrW(EmbeddedData.ReadInt32(18384)))
            InstanceHolder332.Invoke(InputLabel, StringTable.GetString(96994))
        End If
    End Sub

    Private Sub OnDownloadProgressChanged(ByVal sender As Object, ByVal e As DownloadProgressChangedEventArgs)
        Try
            ProtectedInstanceHolder072.Invoke(DownloadProgressBar, ProtectedHolder87.Invoke(e))
            ' The two values read from the event are each divided by two stored doubles and
            ' formatted by ObjectConverter with a stored count before they are inserted into the
            ' status text.
            InstanceHolder332.Invoke(DownloadStatusLabel, StringFormatter.Invoke(StringTable.GetString(97025), ObjectConverter.Invoke(ProgressBytesReader.Invoke(e) / EmbeddedData.ReadDouble(18388) / EmbeddedData.ReadDouble(18396), EmbeddedData.ReadInt32(18404)), ObjectConverter.Invoke(SharedInstanceHolder143.Invoke(e) / EmbeddedData.ReadDouble(18408) / EmbeddedData.ReadDouble(18416), EmbeddedData.ReadInt32(18424))))
        Catch ex As Exception
            ' An exception here is shown in a message box instead of leaving the download
            ' callback.
            MessageBoxHelper.ShowMessage(InstanceHolder403.Invoke(ex), CType(EmbeddedData.ReadInt32(18428), MsgBoxStyle), StringTable.GetString(97056))
        End Try
    End Sub

    Private Sub OnDownloadCompleted(ByVal sender As Object, ByVal e As AsyncCompletedEventArgs)
        Try
            ' The event value is compared by reference with ErrorHolder.Error. The branch also
            ' needs a file at _downloadedFile before it updates the bar, ResultLabel and the
            ' buttons.
            If ProtectedInstanceHolder087.Invoke(e) Is ErrorHolder.Error Then
                If AccessFlags.FileExists(_downloadedFile) Then
                    ' The bar receives a value derived from one of its own properties.
                    ProtectedInstanceHolder072.Invoke(DownloadProgressBar, SharedHolder22.Invoke(TimerHost.Invoke(DownloadProgressBar)))
                    InstanceHolder332.Invoke(ResultLabel, StringTable.GetString(97091))
                    SlotHolderSetAllowClose(OpenButton, EmbeddedData.ReadInt32(18432) <> 0)
                    ControlEnabler.Invoke(CaptionButton, EmbeddedData.ReadInt32(18436) <> 0)
                    ControlEnabler.Invoke(SecondaryButton, EmbeddedData.ReadInt32(18440) <> 0)
                Else
                    MessageBoxHelper.ShowMessage(StringTable.GetString(97192), CType(EmbeddedData.ReadInt32(18444), MsgBoxStyle), SessionSettings.Value)
                    ' When no file is found, the user is told and ProgressLabel gets a stored
                    ' number as text, which ApplyControlStates later reads as the step.
                    InstanceHolder332.Invoke(ProgressLabel, InstanceHolder02.Invoke(EmbeddedData.ReadInt32(18448)))
                End If
            Else
                ' For any other value, a stored DialogResult is passed with this form to
                ' SharedInstanceHolder053.
                SharedInstanceHolder053.Invoke(Me, CType(EmbeddedData.ReadInt32(18452), DialogResult))
            End If
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(InstanceHolder403.Invoke(ex), CType(EmbeddedData.ReadInt32(18456), MsgBoxStyle), StringTable.GetString(97245))
        End Try
    End Sub

    ''' <summary>
    ''' Forwards to ProtectedHolder125.SetVisible, so callers set visibility with this method,
    ''' whatever its name suggests.
    ''' </summary>
    Private Shared Sub SlotHolderSetAllowClose(ByVal target As Object, ByVal value As Boolean)
        ProtectedHolder125.SetVisible(target, value)
    End Sub

End Class
