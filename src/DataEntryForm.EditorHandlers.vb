' Event handlers for the form's editors. OnPhotoSliderClick passes the PhotoSlider image to a
' PhotoPickerForm and, under stored conditions, rewrites one member on each PhotoSlider item and
' shows a preview. UpdateSchedule builds an array of string parts from _currentRecordId,
' _columnIndex and the ScheduleDateEdit value, runs it through AppStartup.QueryTable, may set
' _totalAmount, and may shift the date editors and grid rows. CalculateBracket maps the
' AmountTextEdit value to a bracket through ordered range tests and writes a derived figure to
' BracketTextEdit. Each handler passes any exception to ExceptionReporter with the locals it had
' reached, then rethrows.
Partial Public NotInheritable Class DataEntryForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The locals are declared before the outer Try so the reporter in the outer Catch receives
    ''' whatever values they held. The inner Catch does not rethrow, so the outer Catch runs only if
    ''' that Catch or its Finally throws.
    ''' </summary>
    Private Sub OnPhotoSliderClick(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim picker As PhotoPickerForm = Nothing
        Dim photo As Image = Nothing
        Dim item As Object = Nothing
        Dim lastError As System.Exception = Nothing
        Dim enumerator As IEnumerator = Nothing
        Try
            Try
                photo = Jetsam.Invoke(Me.PhotoSlider)
                ' Flags read from EmbeddedData become Boolean by testing for nonzero. The picker
                ' is built from the photo currently taken from PhotoSlider.
                picker = New PhotoPickerForm(photo, EmbeddedData.ReadInt32(85440) <> 0)
                ProtectedHolder125.SetVisible(picker.PhotoControl, EmbeddedData.ReadInt32(85444) <> 0)
                Dim result As System.Windows.Forms.DialogResult = Falcon.Invoke(picker)
                ' The branch depends on SharedHolder104's value for the picker matching a stored
                ' number, not on the result variable above.
                If CInt(SharedHolder104.Invoke(picker)) = EmbeddedData.ReadInt32(85448) Then
                    Dim args As Object()
                    ' The rewrite runs only when PhotoHolder073 returns False for SharedHolder26
                    ' applied to the photo's SlotHolder063 value, a stored string and a
                    ' CompareMethod cast from a stored integer.
                    If Not PhotoHolder073.Run(SharedHolder26.Run(SlotHolder063.Invoke(photo), StringTable.GetString(371795), CType(EmbeddedData.ReadInt32(85452), CompareMethod))) Then
                        Try
                            ' The enumerator is declared outside this Try so the Finally can still
                            ' reach it if the loop throws partway.
                            enumerator = SlotHolder090.GetEnumerator(DuneHolder.Invoke(Me.PhotoSlider))
                            Do While CollateFlags.Invoke(enumerator)
                                item = ObjectIdentityProvider.Run(EnumeratorCurrent2.Invoke(enumerator))
                                Dim target As Object = item
                                Dim memberName As String = StringTable.GetString(371814)
                                args = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(85456))
                                ' For each item, InstanceHolder101 is given the item, the member
                                ' name, an argument array of stored size and
                                ' DefaultBinder.Instance. Its result goes through PhotoHolder080
                                ' and then TypeHolder78 with a stored string and an empty string,
                                ' and lands in args at a stored index.
                                args(EmbeddedData.ReadInt32(85460)) = TypeHolder78.Invoke(PhotoHolder080.Invoke(InstanceHolder101.Run(item, Nothing, StringTable.GetString(371814), ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(85464)), Nothing, Nothing, DefaultBinder.Instance)), StringTable.GetString(374794), "")
                                ' The new value is written back under the same member name that
                                ' was read above, so each item is updated in place.
                                InstanceHolder122.Run(target, Nothing, memberName, args, Nothing, Ingot.Types)
                            Loop
                        Finally
                            ' TypeHolder16 runs only when the identity test of TryAsDisposable
                            ' against ResourceHandle.Handle gives the stored flag. Because this
                            ' sits in Finally, the test happens even after an exception in the
                            ' loop.
                            If If(DisposableTryCaster.TryAsDisposable(enumerator) Is ResourceHandle.Handle, 1, 0) = EmbeddedData.ReadInt32(85468) Then TypeHolder16.Invoke(DisposableTryCaster.TryAsDisposable(enumerator))
                        End Try
                        ' After every item has been handled, the photo gets a value derived from
                        ' its own SlotHolder063 value. Only then is it placed in PreviewPhotoEdit
                        ' and that editor's visibility set.
                        SharedHolder064.Invoke(photo, InstanceHolder162.Run(SlotHolder063.Invoke(photo), StringTable.GetString(374794)))
                        SharedHolder36.Invoke(Me.PreviewPhotoEdit, photo)
                        ProtectedHolder125.SetVisible(Me.PreviewPhotoEdit, EmbeddedData.ReadInt32(85472) <> 0)
                    End If
                End If
            Catch innerEx As System.Exception
                ' The error is recorded and SharedInstanceHolder121 reset, then the exception is
                ' swallowed, so a failure here leaves the handler returning normally.
                InstanceHolder252.SetError(innerEx)
                lastError = innerEx
                SharedInstanceHolder121.Reset()
            Finally
                ' The Nothing test matters when the PhotoPickerForm constructor itself threw,
                ' because picker is then never assigned.
                If picker IsNot Nothing Then picker.Dispose()
            End Try
        Catch ex As System.Exception
            ExceptionReporter.ReportGridError(ex, Me, sender, e, picker, photo, item, lastError)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' The whole body is skipped when SharedHolder1472 on the ScheduleDateEdit value and a Vortex
    ''' result falls below a stored threshold.
    ''' </summary>
    Private Sub UpdateSchedule(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim table As System.Data.DataTable = Nothing
        Dim startRow As Integer = 0, rowIndex As Integer = 0
        Try
            Dim sqlParts As String()
            Dim lastRow As Integer
            If Not (SharedHolder1472.Run(PhotoHolder128.Invoke(Me.ScheduleDateEdit), Vortex.Run(StringTable.GetString(376995))) < EmbeddedData.ReadInt32(85476)) Then
                startRow = EmbeddedData.ReadInt32(85480)
                ' Slot positions come from EmbeddedData, so the order of the pieces is set by
                ' those stored indexes and not by the order of these statements.
                sqlParts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(85484))
                sqlParts(EmbeddedData.ReadInt32(85488)) = StringTable.GetString(377016)
                sqlParts(EmbeddedData.ReadInt32(85492)) = InstanceHolder02.Run(_currentRecordId)
                sqlParts(EmbeddedData.ReadInt32(85496)) = StringTable.GetString(377290)
                ' Both date pieces are formatted from the same ScheduleDateEdit value. They differ
                ' only in the leading string passed to AccessFlags.FormatDate.
                sqlParts(EmbeddedData.ReadInt32(85500)) = AccessFlags.FormatDate(StringTable.GetString(377301), Vortex.Run(StringTable.GetString(321979)), PhotoHolder128.Invoke(Me.ScheduleDateEdit), EmbeddedData.ReadInt32(85504) <> 0, StringTable.GetString(359923))
                sqlParts(EmbeddedData.ReadInt32(85508)) = StringTable.GetString(377318)
                sqlParts(EmbeddedData.ReadInt32(85512)) = InstanceHolder02.Run(_columnIndex)
                sqlParts(EmbeddedData.ReadInt32(85516)) = StringTable.GetString(377349)
                sqlParts(EmbeddedData.ReadInt32(85520)) = AccessFlags.FormatDate(StringTable.GetString(377521), Vortex.Run(StringTable.GetString(321979)), PhotoHolder128.Invoke(Me.ScheduleDateEdit), EmbeddedData.ReadInt32(85524) <> 0, StringTable.GetString(359923))
                sqlParts(EmbeddedData.ReadInt32(85528)) = StringTable.GetString(377538)
                sqlParts(EmbeddedData.ReadInt32(85532)) = InstanceHolder02.Run(_columnIndex)
                sqlParts(EmbeddedData.ReadInt32(85536)) = StringTable.GetString(377569)
                ' The connection choice is a stored integer cast to AccessFlags.DbConnection.
                table = AppStartup.QueryTable(Cobalt.Run(sqlParts), CType(EmbeddedData.ReadInt32(85540), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(85544))
                ' _totalAmount changes only when this test matches; otherwise it keeps the value
                ' from an earlier call.
                If PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(table)) = EmbeddedData.ReadInt32(85548) Then
                    _totalAmount = SharedHolder812.Run(PrintSettings.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(table), EmbeddedData.ReadInt32(85552)), EmbeddedData.ReadInt32(85556)))
                End If
                If _currentRecordId < EmbeddedData.ReadInt32(85560) Then
                    ' Both date editors are offset from ScheduleDateEdit by an interval and amount
                    ' read from EmbeddedData, through SharedInstanceHolder072.
                    TypeHolder132.Invoke(Me.FromDateEdit, SharedInstanceHolder072.Run(CType(EmbeddedData.ReadInt32(85564), DateInterval), EmbeddedData.ReadDouble(85568), PhotoHolder128.Invoke(Me.ScheduleDateEdit)))
                    TypeHolder132.Invoke(Me.ToDateEdit, SharedInstanceHolder072.Run(CType(EmbeddedData.ReadInt32(85576), DateInterval), EmbeddedData.ReadDouble(85580), PhotoHolder128.Invoke(Me.ScheduleDateEdit)))
                    Dim firstRow As Integer = EmbeddedData.ReadInt32(85588)
                    ' If the stored offset makes lastRow smaller than firstRow, for example on an
                    ' empty grid, the loop body never runs.
                    lastRow = RowCounter.Invoke(Me.ScheduleGridView) - EmbeddedData.ReadInt32(85592)
                    rowIndex = firstRow
                    Do While rowIndex <= lastRow
                        ' Each row's target cell is computed from that same row's other cell and
                        ' the ScheduleDateEdit value, so rows are handled independently.
                        SessionTokens.Invoke(Me.ScheduleGridView, rowIndex, StringTable.GetString(20593), SharedInstanceHolder072.Run(CType(EmbeddedData.ReadInt32(85596), DateInterval), PhotoHolder060.Run(NettleHolder.Invoke(Me.ScheduleGridView, rowIndex, StringTable.GetString(371050))), PhotoHolder128.Invoke(Me.ScheduleDateEdit)))
                        rowIndex = rowIndex + EmbeddedData.ReadInt32(85600)
                    Loop
                End If
            End If
        Catch ex As System.Exception
            ' rowIndex tells the reporter which row the loop had reached when it failed.
            ExceptionReporter.ReportExportError(ex, Me, sender, e, table, startRow, rowIndex)
            Throw
        End Try
    End Sub

    Private Sub CalculateBracket(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim bracket As Integer = 0
        Try
            Dim amount As Integer
            ' When this check on the text matches, the editor is given a stored value and no
            ' bracket is computed or written.
            If SharedHolder048.Run(ReaderHost.Invoke(Me.AmountTextEdit), "", EmbeddedData.ReadInt32(85604) <> 0) = EmbeddedData.ReadInt32(85608) Then
                Orbit.Invoke(Me.AmountTextEdit, InstanceHolder02.Run(EmbeddedData.ReadInt32(85612)))
            Else
                amount = InstanceHolder402.Run(ReaderHost.Invoke(Me.AmountTextEdit))
                ' Each test gives one of two stored numbers depending on whether amount lies in a
                ' closed range, and the branch is taken when that number is nonzero. With bounds
                ' low and high, amount equal to high counts as inside. The first matching range
                ' wins.
                If If(Not (amount < EmbeddedData.ReadInt32(85616) OrElse amount > EmbeddedData.ReadInt32(85620)), EmbeddedData.ReadInt32(85628), EmbeddedData.ReadInt32(85624)) <> 0 Then
                    bracket = EmbeddedData.ReadInt32(85632)
                ElseIf If(Not (amount < EmbeddedData.ReadInt32(85636) OrElse amount > EmbeddedData.ReadInt32(85640)), EmbeddedData.ReadInt32(85648), EmbeddedData.ReadInt32(85644)) <> 0 Then
                    bracket = EmbeddedData.ReadInt32(85652)
                ElseIf If(Not (amount < EmbeddedData.ReadInt32(85656) OrElse amount > EmbeddedData.ReadInt32(85660)), EmbeddedData.ReadInt32(85668), EmbeddedData.ReadInt32(85664)) <> 0 Then
                    bracket = EmbeddedData.ReadInt32(85672)
                ElseIf If(Not (amount < EmbeddedData.ReadInt32(85676) OrElse amount > EmbeddedData.ReadInt32(85680)), EmbeddedData.ReadInt32(85688), EmbeddedData.ReadInt32(85684)) <> 0 Then
                    bracket = EmbeddedData.ReadInt32(85692)
                ElseIf If(Not (amount < EmbeddedData.ReadInt32(85696) OrElse amount > EmbeddedData.ReadInt32(85700)), EmbeddedData.ReadInt32(85708), EmbeddedData.ReadInt32(85704)) <> 0 Then
                    bracket = EmbeddedData.ReadInt32(85712)
                ElseIf If(Not (amount < EmbeddedData.ReadInt32(85716) OrElse amount > EmbeddedData.ReadInt32(85720)), EmbeddedData.ReadInt32(85728), EmbeddedData.ReadInt32(85724)) <> 0 Then
                    bracket = EmbeddedData.ReadInt32(85732)
                ElseIf If(Not (amount < EmbeddedData.ReadInt32(85736) OrElse amount > EmbeddedData.ReadInt32(85740)), EmbeddedData.ReadInt32(85748), EmbeddedData.ReadInt32(85744)) <> 0 Then
                    bracket = EmbeddedData.ReadInt32(85752)
                ElseIf If(Not (amount < EmbeddedData.ReadInt32(85756) OrElse amount > EmbeddedData.ReadInt32(85760)), EmbeddedData.ReadInt32(85768), EmbeddedData.ReadInt32(85764)) <> 0 Then
                    bracket = EmbeddedData.ReadInt32(85772)
                ElseIf If(Not (amount < EmbeddedData.ReadInt32(85776) OrElse amount > EmbeddedData.ReadInt32(85780)), EmbeddedData.ReadInt32(85788), EmbeddedData.ReadInt32(85784)) <> 0 Then
                    bracket = EmbeddedData.ReadInt32(85792)
                ElseIf If(Not (amount < EmbeddedData.ReadInt32(85796) OrElse amount > EmbeddedData.ReadInt32(85800)), EmbeddedData.ReadInt32(85808), EmbeddedData.ReadInt32(85804)) <> 0 Then
                    bracket = EmbeddedData.ReadInt32(85812)
                ElseIf amount > EmbeddedData.ReadInt32(85816) Then
                    ' Above the last threshold the text is read again as a Double, offset,
                    ' divided, passed through InstanceHolder382, and two stored numbers are added.
                    ' Mantle's result is then truncated toward zero by Fix before CInt.
                    bracket = CInt(Fix(Mantle.Run(EmbeddedData.ReadDouble(85820) + InstanceHolder382.Run((SharedHolder872.Run(ReaderHost.Invoke(Me.AmountTextEdit)) - EmbeddedData.ReadDouble(85828)) / EmbeddedData.ReadDouble(85836)) + EmbeddedData.ReadDouble(85844))))
                Else
                    ' Reached when amount falls in no range and is not above the threshold.
                    bracket = EmbeddedData.ReadInt32(85852)
                End If
                ' A bracket equal to the first stored value writes a fixed figure. One above the
                ' second writes bracket times a stored multiplier. Any other bracket leaves
                ' BracketTextEdit unchanged.
                Select Case bracket
                    Case EmbeddedData.ReadInt32(85856)
                        ProtectedInstanceHolder059.Invoke(Me.BracketTextEdit, InstanceHolder02.Run(EmbeddedData.ReadInt32(85860)))
                    Case Is > EmbeddedData.ReadInt32(85864)
                        ProtectedInstanceHolder059.Invoke(Me.BracketTextEdit, InstanceHolder02.Run(bracket * EmbeddedData.ReadInt32(85868)))
                End Select
            End If
        Catch ex As System.Exception
            ExceptionReporter.HandleItemClickError(ex, Me, sender, e, bracket)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' The Try block is empty, so the Catch cannot run and the handler has no effect.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
        Catch ex As System.Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    ''' <summary>
    ''' Like OnFormLoad, an empty Try, so nothing here can reach the reporter.
    ''' </summary>
    Private Sub OnFormClosing(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
        Catch ex As System.Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub
End Class
