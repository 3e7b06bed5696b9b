' Fills DataEntryForm3's editors when the form loads, and may leave at once depending on the
' current mode. One query's table feeds the text, date and number fields, the checked list and the
' action buttons. A second query's table goes into MainGrid, after which MainView and some of its
' columns are set up. The handler then copies login-credential values into the user fields and
' picks a splitter position from the screen layout. Everything runs inside one Try, so the first
' exception ends the load and only its message is shown.
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Base

Partial Public NotInheritable Class DataEntryForm3
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Dim dt As DataTable
            Dim listText As String
            Dim itemText As String
            Dim listItem As CheckedListBoxItem
            Dim itemEnumerator As IEnumerator
            Dim separators As Char()
            Dim index As Integer
            Dim parts As String()
            Dim layout As String

            ' The inner If turns the mode test into 1 or 0, and that number is compared with a
            ' second stored integer. For example, if the mode matches the first stored value, the
            ' inner If yields 1, and the handler exits only when the second stored value is also
            ' 1.
            If If(CInt(_currentMode) = EmbeddedData.ReadInt32(7716), 1, 0) = EmbeddedData.ReadInt32(7720) Then Exit Sub

            ' This first table is used only inside the If/Else below. The variable is then reused
            ' for the second query, so nothing after that branch can read this table.
            dt = AppStartup.QueryTable(ResourceStrings2.GetString2(33748), CType(EmbeddedData.ReadInt32(7724), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(7728))
            ' A test on the queried table chooses between showing a message and filling the header
            ' fields. Every fill in the Else branch reads the same table through the same accessor
            ' chain, and each fill uses its own stored column index and string key.
            If If(PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(dt)) = EmbeddedData.ReadInt32(7732), 1, 0) = EmbeddedData.ReadInt32(7736) Then
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(34792), CType(EmbeddedData.ReadInt32(7740), MsgBoxStyle), SessionSettings.Value)
            Else
                GasketHolder.Invoke(Me.TextField1, SharedHolder812.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7744)), ResourceStrings2.GetString2(34833))))
                GasketHolder.Invoke(Me.TextField2, SharedHolder812.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7748)), ResourceStrings2.GetString2(34858))))

                ' Each date editor is assigned only when a text comparison of that column's value
                ' gives the expected stored result. Otherwise the editor keeps whatever value it
                ' already had.
                If If(SharedHolder048.Invoke(PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7752)), ResourceStrings2.GetString2(34885))), "", EmbeddedData.ReadInt32(7756) <> 0) = EmbeddedData.ReadInt32(7760), 1, 0) = EmbeddedData.ReadInt32(7764) Then InstanceHolder332.Invoke(Me.DateField1, DefaultHolder55.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7768)), ResourceStrings2.GetString2(34885))))
                If If(SharedHolder048.Invoke(PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7772)), ResourceStrings2.GetString2(34926))), "", EmbeddedData.ReadInt32(7776) <> 0) = EmbeddedData.ReadInt32(7780), 1, 0) = EmbeddedData.ReadInt32(7784) Then InstanceHolder332.Invoke(Me.DateField2, DefaultHolder55.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7788)), ResourceStrings2.GetString2(34926))))
                If If(SharedHolder048.Invoke(PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7792)), ResourceStrings2.GetString2(34969))), "", EmbeddedData.ReadInt32(7796) <> 0) = EmbeddedData.ReadInt32(7800), 1, 0) = EmbeddedData.ReadInt32(7804) Then InstanceHolder332.Invoke(Me.DateField3, DefaultHolder55.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7808)), ResourceStrings2.GetString2(34969))))
                ' DateField4 is written through a different setter and value conversion from the
                ' first three date editors. Any change to its column handling has to follow that
                ' pair rather than the others.
                If If(SharedHolder048.Invoke(PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7812)), ResourceStrings2.GetString2(35018))), "", EmbeddedData.ReadInt32(7816) <> 0) = EmbeddedData.ReadInt32(7820), 1, 0) = EmbeddedData.ReadInt32(7824) Then TypeHolder132.Invoke(Me.DateField4, SharedHolder021.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7828)), ResourceStrings2.GetString2(35018))))

                ' NumberField1 is assigned twice in this group, so the value written last is the
                ' one that stays.
                SlotHolder028.Invoke(Me.NumberField1, PhotoHolder073.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7832)), ResourceStrings2.GetString2(19202))))
                SlotHolder028.Invoke(Me.NumberField2, PhotoHolder073.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7836)), ResourceStrings2.GetString2(19243))))
                SlotHolder028.Invoke(Me.NumberField3, PhotoHolder073.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7840)), ResourceStrings2.GetString2(19161))))
                SlotHolder028.Invoke(Me.NumberField1, PhotoHolder073.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7844)), ResourceStrings2.GetString2(19202))))
                Orbit.Invoke(Me.TextField3, PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7848)), ResourceStrings2.GetString2(35057))))

                ' The text of one column is split by a single-character separator array. Each
                ' resulting part is then matched against the items of CheckedList1.
                listText = PhotoHolder080.Invoke(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dt), EmbeddedData.ReadInt32(7852)), ResourceStrings2.GetString2(19140)))
                separators = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(7856))
                separators(EmbeddedData.ReadInt32(7860)) = ChrW(EmbeddedData.ReadInt32(7864))
                parts = InstanceHolder773.Invoke(listText, separators)
                index = EmbeddedData.ReadInt32(7868)
                Do While index < StringArrayHelper.GetLength(parts)
                    itemText = parts(index)
                    ' A fresh enumerator is taken for every part, so each part scans the whole
                    ' list from the start. For example, 3 parts and 10 items make 30 comparisons.
                    ' A part that matches several items changes all of them. Items that match no
                    ' part are never touched, so their earlier check state stays as it was.
                    itemEnumerator = SlotHolder090.GetEnumerator(UriFactory.Invoke(Me.CheckedList1))
                    Try
                        Do While CollateFlags.Invoke(itemEnumerator)
                            listItem = CheckedListBoxItemCaster.ToCheckedListBoxItem(EnumeratorCurrent2.Invoke(itemEnumerator))
                            If PopoverHost.Invoke(Heron.Invoke(listItem), itemText, EmbeddedData.ReadInt32(7872) <> 0) Then PhotoHolder097.Invoke(listItem, CType(EmbeddedData.ReadInt32(7876), CheckState))
                        Loop
                    Finally
                        ' The Finally runs even when a comparison or cast inside the loop throws.
                        ' Disposal happens only when the test against ResourceHandle.Handle gives
                        ' the stored result.
                        If If(DisposableTryCaster.TryAsDisposable(itemEnumerator) Is ResourceHandle.Handle, 1, 0) = EmbeddedData.ReadInt32(7880) Then TypeHolder16.Invoke(DisposableTryCaster.TryAsDisposable(itemEnumerator))
                    End Try
                    ' The loop ends once index reaches the number of parts, so an empty split
                    ' result skips matching entirely.
                    index = index + EmbeddedData.ReadInt32(7884)
                Loop

                JobHost.Invoke(Me.ActionButton1, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(7888), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(7892), ExportContext.IconKind)))
                ' ActionButton2 takes a value read back from ActionButton1. This line must
                ' therefore stay after ActionButton1 is set, or it would copy the old value.
                JobHost.Invoke(Me.ActionButton2, SlotHolder120.Invoke(Me.ActionButton1))
                JobHost.Invoke(Me.ActionButton3, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(7896), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(7900), ExportContext.IconKind)))
            End If

            ' This query runs whether or not the first table was usable, because it sits outside
            ' the If/Else.
            dt = AppStartup.QueryTable(ResourceStrings2.GetString2(35080), CType(EmbeddedData.ReadInt32(7904), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(7908))
            ' The grid receives its table before the view and column setup below. The column
            ' lookups therefore work on whatever columns MainView holds once the data is attached.
            InstanceHolder013.Invoke(Me.MainGrid, dt)
            AccessChecker.ConfigureView(Me.MainView, EmbeddedData.ReadInt32(7912) <> 0, EmbeddedData.ReadInt32(7916) <> 0, EmbeddedData.ReadInt32(7920) <> 0, EmbeddedData.ReadInt32(7924) <> 0, EmbeddedData.ReadInt32(7928) <> 0, ResourceStrings2.GetString2(35294), CType(EmbeddedData.ReadInt32(7932), ScrollVisibility))
            ' Columns are looked up by string key in MainView's column collection. The same key is
            ' looked up anew on each of the following lines.
            PhotoHolder126.Invoke(DefaultFonts.Invoke(SharedHolder068.Invoke(ColumnCollectionGetter.Invoke(Me.MainView), ResourceStrings2.GetString2(35335))), EmbeddedData.ReadInt32(7936) <> 0)
            ColumnHeight.Invoke(SharedHolder068.Invoke(ColumnCollectionGetter.Invoke(Me.MainView), ResourceStrings2.GetString2(29049)), EmbeddedData.ReadInt32(7940))
            ColumnVisibility.Invoke(DefaultFonts.Invoke(SharedHolder068.Invoke(ColumnCollectionGetter.Invoke(Me.MainView), ResourceStrings2.GetString2(29049))), EmbeddedData.ReadInt32(7944) <> 0)
            PhotoHolder126.Invoke(DefaultFonts.Invoke(SharedHolder068.Invoke(ColumnCollectionGetter.Invoke(Me.MainView), ResourceStrings2.GetString2(29049))), EmbeddedData.ReadInt32(7948) <> 0)
            AccessChecker.FormatColumn(Me.MainView, ResourceStrings2.GetString2(29049), EmbeddedData.ReadInt32(7952) <> 0, ResourceStrings2.GetString2(35360), ResourceStrings2.GetString2(35377), EmbeddedData.ReadInt32(7956) <> 0, EmbeddedData.ReadInt32(7960) <> 0, Nothing)

            Orbit.Invoke(Me.UserField1, ExportContext.AuthCredentials.LoginCredentials.UserName)
            ' Whether UserField1 is enabled, along with the three panels and the user grid,
            ' depends on a comparison of the text just written into UserField1.
            If If(SharedHolder048.Invoke(ReaderHost.Invoke(Me.UserField1), "", EmbeddedData.ReadInt32(7964) <> 0) = EmbeddedData.ReadInt32(7968), 1, 0) = EmbeddedData.ReadInt32(7972) Then
                ControlEnabler.Invoke(Me.UserPanel1, EmbeddedData.ReadInt32(7976) <> 0)
                SharedInstanceHolder125.Invoke(Me.UserField1, EmbeddedData.ReadInt32(7980) <> 0)
                SharedInstanceHolder125.Invoke(Me.UserField2, EmbeddedData.ReadInt32(7984) <> 0)
                ControlEnabler.Invoke(Me.UserPanel2, EmbeddedData.ReadInt32(7988) <> 0)
                ControlEnabler.Invoke(Me.UserPanel3, EmbeddedData.ReadInt32(7992) <> 0)
                ' LoadUserGrid runs before UserField2, NumberField4, NumberField5 and RoleField
                ' are filled below. Any of their values that it read from this handler would not
                ' yet be present.
                LoadUserGrid()
            End If
            Orbit.Invoke(Me.UserField2, ExportContext.AuthCredentials.LoginCredentials.FullName)
            SlotHolder028.Invoke(Me.NumberField4, ExportContext.AuthCredentials.LoginCredentials.DepartmentId)
            SlotHolder028.Invoke(Me.NumberField5, ExportContext.AuthCredentials.LoginCredentials.BranchId)
            ProtectedInstanceHolder059.Invoke(Me.RoleField, InstanceHolder02.Invoke(ExportContext.AuthCredentials.LoginCredentials.RoleId))

            layout = ExportContext.AuthCredentials.LoginCredentials.ScreenLayout
            ' Each layout string is checked in turn, and the first match sets the splitter value.
            ' A layout that matches none of the five leaves MainSplitContainer as it was.
            If SharedHolder048.Invoke(layout, ResourceStrings2.GetString2(35404), EmbeddedData.ReadInt32(7996) <> 0) = EmbeddedData.ReadInt32(8000) Then
                SplitterRatios.Invoke(Me.MainSplitContainer, EmbeddedData.ReadInt32(8004))
            ElseIf SharedHolder048.Invoke(layout, ResourceStrings2.GetString2(16806), EmbeddedData.ReadInt32(8008) <> 0) = EmbeddedData.ReadInt32(8012) Then
                SplitterRatios.Invoke(Me.MainSplitContainer, EmbeddedData.ReadInt32(8016))
            ElseIf SharedHolder048.Invoke(layout, ResourceStrings2.GetString2(16869), EmbeddedData.ReadInt32(8020) <> 0) = EmbeddedData.ReadInt32(8024) Then
                SplitterRatios.Invoke(Me.MainSplitContainer, EmbeddedData.ReadInt32(8028))
            ElseIf SharedHolder048.Invoke(layout, ResourceStrings2.GetString2(16934), EmbeddedData.ReadInt32(8032) <> 0) = EmbeddedData.ReadInt32(8036) Then
                SplitterRatios.Invoke(Me.MainSplitContainer, EmbeddedData.ReadInt32(8040))
            ElseIf SharedHolder048.Invoke(layout, ResourceStrings2.GetString2(35411), EmbeddedData.ReadInt32(8044) <> 0) = EmbeddedData.ReadInt32(8048) Then
                SplitterRatios.Invoke(Me.MainSplitContainer, EmbeddedData.ReadInt32(8052))
            End If

            ' CloseOptions visibility comes from CommandKind.AllowClose, independent of everything
            ' loaded above.
            ProtectedHolder125.SetVisible(Me.CloseOptions, CommandKind.AllowClose())
        Catch ex As Exception
            ' Any exception stops the remaining steps. For example, a failure in the first query
            ' skips the grid, user fields, layout and CloseOptions, and only its message is shown
            ' with Critical style.
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub
End Class
