Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid

''' <summary>
''' Holds shared row-validation routines for DevExpress grid views and keeps no state between calls.
''' Each routine reads cells of the view by column name through
''' ProtectedInstanceHolder026.GetCellValue, checks them, and then runs one command through
''' AppStartup.ExecuteCommand. Each returns a String to its caller: an exception message or a
''' resource message when the row is rejected, and otherwise either Nothing or a computed text,
''' depending on the method.
''' </summary>
Public NotInheritable Class GridRowValidator
    ''' <summary>
    ''' Reads the row's cells and looks up a matching row in table by the NamTT value. It rejects
    ''' the row with a message when the looked-up entry conflicts with which of the two decimal
    ''' totals is filled. A row that passes is sent as one concatenated command, whose integer
    ''' result is either written back into the grid or raises an error box.
    ''' </summary>
    Public Shared Function ValidateRowAgainstTable(sender As Object, args As ValidateRowEventArgs, table As DataTable, id As Integer) As String
        Dim gridView As GridView = GridViewCaster.[TryCast](sender)

        ' int_dem and NamTT start from embedded constants, so they keep those values when their
        ' cells are DBNull. NamTT's value then decides whether the method goes on to scan table at
        ' all.
        Dim int_dem As Integer = EmbeddedData.ReadInt32(196188)
        Dim NamTT As Integer = EmbeddedData.ReadInt32(196192)
        Dim str_sothutuhang As String = ""
        ' str123 and str456 start empty and stay empty when their cells are DBNull; str123's
        ' emptiness is tested below, while str456 goes into the command either way.
        Dim str123 As String = ""
        Dim str456 As String = ""

        ' Both totals are passed through DecimalResetter.Reset before any cell is read, and they
        ' keep whatever that leaves when their cells are DBNull.
        Dim dec_tong_solydinh_gao As Decimal
        Dim dec_tong_soquyetdinh_gao As Decimal
        DecimalResetter.Reset(dec_tong_solydinh_gao)
        DecimalResetter.Reset(dec_tong_soquyetdinh_gao)
        ' Nam is only assigned when its cell is not DBNull. Otherwise it keeps the Date default
        ' and still reaches the date comparison and both FormatDate calls below.
        Dim Nam As Date
        Dim dautudiembd As Integer
        Try
            ' Each cell read follows one pattern. The null test yields 1 for DBNull and 0
            ' otherwise, that flag is compared with an embedded constant, and only on a match is
            ' the cell read a second time and converted. Any exception from these reads lands in
            ' the Catch, and its text becomes the return value.
            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20593)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196196) Then
                Nam = SharedHolder021.ToDate(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20593)))
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(322578)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196200) Then
                ' The text passes through TypeHolder78.Replace with resource string 35428 and an
                ' empty replacement. str123 gets the same removal, so neither value carries that
                ' string into the command text.
                str456 = TypeHolder78.Replace(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(322578))), ResourceStrings2.GetString2(35428), "")
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(322542)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196204) Then
                ' The cell is turned to text before InstanceHolder402.ToInteger. Any exception
                ' from this conversion is caught below and returned as its message.
                int_dem = InstanceHolder402.ToInteger(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(322542))))
            End If

            ''--- NamTT
            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(343064)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196208) Then
                ' NamTT is the key matched against column 20649 of table in the scan below.
                NamTT = InstanceHolder402.ToInteger(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(343064))))
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20632)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196212) Then
                str123 = TypeHolder78.Replace(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20632))), ResourceStrings2.GetString2(35428), "")
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(321399)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196216) Then
                ' The column names of the two totals are the same resource strings that
                ' str_sothutuhang is compared against after the scan. That is how the looked-up
                ' entry is tied to one of the two totals.
                dec_tong_solydinh_gao = SharedHolder58.ToDecimal(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(321399))))
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(321388)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196220) Then
                dec_tong_soquyetdinh_gao = SharedHolder58.ToDecimal(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(321388))))
            End If

            ' A NamTT value not above the embedded constant ends validation at once with resource
            ' message 769300. Only a value above it leads to the table scan.
            If NamTT > EmbeddedData.ReadInt32(196224) Then

                ' VB evaluates the start, end and step of a For loop once. The row count of table
                ' is therefore taken before the first pass, and the end bound is that count minus
                ' an embedded offset.
                For i = EmbeddedData.ReadInt32(196228) To PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) - EmbeddedData.ReadInt32(196232) Step EmbeddedData.ReadInt32(196240)

                    ' PopoverHost.AreEqual compares each row's 20649 item with NamTT, passing a
                    ' flag made from an embedded constant. The first row that matches supplies
                    ' str_sothutuhang from column 54795, and Exit For stops the scan, so later
                    ' matching rows are ignored. If no row matches, str_sothutuhang stays empty.
                    If PopoverHost.AreEqual(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), i), ResourceStrings2.GetString2(20649)), NamTT, EmbeddedData.ReadInt32(196236) <> 0) Then
                        str_sothutuhang = DefaultHolder55.ToStr(SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), i), ResourceStrings2.GetString2(54795)))
                        Exit For
                    End If
                Next

            Else
                Return ResourceStrings2.GetString2(769300)
            End If

        Catch ex As Exception
            ' Any exception from the reads, conversions or table scan ends the method here with
            ' the exception text. No check or command runs after it.
            Return ex.Message
        End Try


        ' VB's And binds tighter than Or, so this test reads as (entry compared with the first
        ' total's name, And second total compared with zero) Or (entry compared with the second
        ' total's name, And first total compared with zero). Neither operator short-circuits, so
        ' every Compare call runs.
        If SharedHolder048.Compare(SharedHolder151.ToText(str_sothutuhang), ResourceStrings2.GetString2(321399), EmbeddedData.ReadInt32(196244) <> 0) = EmbeddedData.ReadInt32(196248) And SharedHolder732.Compare(dec_tong_soquyetdinh_gao, Decimal.Zero) > EmbeddedData.ReadInt32(196252) Or SharedHolder048.Compare(SharedHolder151.ToText(str_sothutuhang), ResourceStrings2.GetString2(321388), EmbeddedData.ReadInt32(196256) <> 0) = EmbeddedData.ReadInt32(196260) And SharedHolder732.Compare(dec_tong_solydinh_gao, Decimal.Zero) > EmbeddedData.ReadInt32(196264) Then
            ' The message joins 769381, the entry, 769408, and a name chosen by
            ' SharedHolder051.Map, then closes with 769437. Map receives the entry's comparison
            ' with the first total's name, plus both names in swapped order.
            Return DefaultHolder55.ToStr(InstanceHolder162.Concat(InstanceHolder162.Concat(NickelHolder.Concat(NickelHolder.Concat(ResourceStrings2.GetString2(769381), str_sothutuhang), ResourceStrings2.GetString2(769408)), SharedHolder051.Map(SharedHolder048.Compare(str_sothutuhang, ResourceStrings2.GetString2(321399), EmbeddedData.ReadInt32(196268) <> 0) = EmbeddedData.ReadInt32(196272), ResourceStrings2.GetString2(321388), ResourceStrings2.GetString2(321399))), ResourceStrings2.GetString2(769437)))
        ElseIf SharedHolder048.Compare(SharedHolder151.ToText(str_sothutuhang), ResourceStrings2.GetString2(321399), EmbeddedData.ReadInt32(196276) <> 0) = EmbeddedData.ReadInt32(196280) And SharedHolder732.Compare(dec_tong_solydinh_gao, Decimal.Zero) = EmbeddedData.ReadInt32(196284) Or SharedHolder048.Compare(SharedHolder151.ToText(str_sothutuhang), ResourceStrings2.GetString2(321388), EmbeddedData.ReadInt32(196288) <> 0) = EmbeddedData.ReadInt32(196292) And SharedHolder732.Compare(dec_tong_soquyetdinh_gao, Decimal.Zero) = EmbeddedData.ReadInt32(196296) Then
            Return NickelHolder.Concat(str_sothutuhang, ResourceStrings2.GetString2(769502))
        ElseIf SharedHolder048.Compare(str123, "", EmbeddedData.ReadInt32(196300) <> 0) = EmbeddedData.ReadInt32(196304) Then
            Return ResourceStrings2.GetString2(321906)
        ElseIf SharedHolder1472.Compare(Nam, Vortex.Parse(ResourceStrings2.GetString2(321979))) < EmbeddedData.ReadInt32(196308) Then
            Return ResourceStrings2.GetString2(322000)
        ElseIf SharedHolder732.Compare(dec_tong_solydinh_gao, Decimal.Zero) = EmbeddedData.ReadInt32(196312) And SharedHolder732.Compare(dec_tong_soquyetdinh_gao, Decimal.Zero) = EmbeddedData.ReadInt32(196316) Or SharedHolder732.Compare(dec_tong_solydinh_gao, Decimal.Zero) > EmbeddedData.ReadInt32(196320) And SharedHolder732.Compare(dec_tong_soquyetdinh_gao, Decimal.Zero) > EmbeddedData.ReadInt32(196324) Then
            Return ResourceStrings2.GetString2(321768)
        Else
            ' The row handle from args, compared with an embedded constant, picks one of two
            ' commands. The first branch writes its result back into the row; the second sends the
            ' row's existing 20649 value instead.
            If InstanceHolder772.GetRowHandle(args) = EmbeddedData.ReadInt32(196328) Then
                ' The command text is a chain of nested Concat calls, read innermost first,
                ' alternating resource strings with row values. id and int_dem go through
                ' SharedHolder051.Map with 35431 as the other choice, depending on how each
                ' compares with its constant. Both totals are formatted by
                ' SharedHolder072.FormatDecimal and have 36914 replaced by 48356, because 36914 is
                ' the string placed between the fields.
                dautudiembd = AppStartup.ExecuteCommand(DefaultHolder55.ToStr(
                    InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                    InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                    InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                    InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                        ResourceStrings2.GetString2(769573), SharedHolder051.Map(id > EmbeddedData.ReadInt32(196332), id, ResourceStrings2.GetString2(35431))),
                        ResourceStrings2.GetString2(42852)),
                        CommandKind.FormatDate(Nam, ResourceStrings2.GetString2(19945))),
                        ResourceStrings2.GetString2(40244)),
                        TypeHolder78.Replace(str123, ResourceStrings2.GetString2(35428), "")),
                        ResourceStrings2.GetString2(62809)),
                        TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_tong_solydinh_gao), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))),
                        ResourceStrings2.GetString2(36914)),
                        TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_tong_soquyetdinh_gao), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))),
                        ResourceStrings2.GetString2(36914)),
                        NamTT),
                        ResourceStrings2.GetString2(36914)),
                        SharedHolder051.Map(int_dem > EmbeddedData.ReadInt32(196336), int_dem, ResourceStrings2.GetString2(35431))),
                        ResourceStrings2.GetString2(42852)),
                        str456),
                        ResourceStrings2.GetString2(18070))),
                    CType(EmbeddedData.ReadInt32(196340), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(196344), "", Nothing, "", DefaultOptions.Value)
                ' A result below the embedded constant only raises message 40251 and leaves the
                ' grid untouched. Otherwise the result goes into cell 20649 and str_sothutuhang
                ' into cell 54795, the two columns read from table during the scan.
                If dautudiembd < EmbeddedData.ReadInt32(196348) Then
                    MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(196352), MsgBoxStyle), SessionSettings.Value)
                Else
                    SessionTokens.SetCellValue(gridView, InstanceHolder772.GetRowHandle(args), ResourceStrings2.GetString2(20649), dautudiembd)
                    SessionTokens.SetCellValue(gridView, InstanceHolder772.GetRowHandle(args), ResourceStrings2.GetString2(54795), str_sothutuhang)
                End If
            Else
                ' Sends the same values as the first command in a different order, each after its
                ' own fragment, and appends the row's existing 20649 cell text last. str123
                ' arrives here already stripped of 35428 when it was read.
                dautudiembd = AppStartup.ExecuteCommand(DefaultHolder55.ToStr(
                    InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                    InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                    InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                    InstanceHolder162.Concat(
                        NickelHolder.Concat(NickelHolder.Concat(ResourceStrings2.GetString2(322277), str456), ResourceStrings2.GetString2(322360)),
                        SharedHolder051.Map(int_dem > EmbeddedData.ReadInt32(196356), int_dem, ResourceStrings2.GetString2(35431))),
                        ResourceStrings2.GetString2(322381)),
                        NamTT),
                        ResourceStrings2.GetString2(322406)),
                        TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_tong_solydinh_gao), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))),
                        ResourceStrings2.GetString2(322421)),
                        TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_tong_soquyetdinh_gao), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))),
                        ResourceStrings2.GetString2(40351)),
                        str123),
                        ResourceStrings2.GetString2(322436)),
                        CommandKind.FormatDate(Nam, ResourceStrings2.GetString2(19945))),
                        ResourceStrings2.GetString2(40374)),
                        PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20649))))),
                    CType(EmbeddedData.ReadInt32(196360), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(196364), "", Nothing, "", DefaultOptions.Value)

                ' In this branch the result is only checked for failure; a success writes nothing
                ' back to the grid.
                If dautudiembd < EmbeddedData.ReadInt32(196368) Then
                    Dim result = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(196372), MsgBoxStyle), SessionSettings.Value)
                End If
            End If
        End If
        ' Every row that passes validation returns Nothing, whether or not the command failed. The
        ' caller learns of a failure only through the message box.
        Return Nothing
    End Function

    ''' <summary>
    ''' Checks a date, the text cell 20632, and two decimal totals read from columns 420748 and
    ''' 341758, then runs one of two commands chosen by the row handle. Its result is str_sot, which
    ''' holds a rejection message, or Nothing once the row has passed.
    ''' </summary>
    Public Shared Function ValidateRowAmounts(sender As Object, args As ValidateRowEventArgs, id As Integer) As String
        Dim gridView As GridView = GridViewCaster.[TryCast](sender)

        Dim str555 As String = ""
        Dim dec_tong_solydinh_gao As Decimal
        Dim dec_soluongsauChuyen As Decimal
        Dim dec_tong_soquyetdinh_gao As Decimal
        DecimalResetter.Reset(dec_tong_solydinh_gao)
        DecimalResetter.Reset(dec_soluongsauChuyen)
        DecimalResetter.Reset(dec_tong_soquyetdinh_gao)
        ' sothutuhang keeps its embedded starting value throughout. It is written into the first
        ' command directly, and it also decides, through SharedHolder051.Map, whether the
        ' formatted second total or 35431 is sent.
        Dim sothutuhang As Integer = EmbeddedData.ReadInt32(196448)
        Dim datetime_giao As Date
        ' str_sot has no initial value and is assigned only in the four rejection branches. A row
        ' that reaches the command branch therefore returns Nothing.
        Dim str_sot As String
        Dim dautudiembd As Integer
        Dim int_sophanbontohop As Integer
        Try
            ' The reads use the same pattern as the other methods: the DBNull flag is matched to
            ' an embedded constant before the cell is converted. The Catch returns the exception
            ' text and skips every check.
            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20593)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196452) Then
                datetime_giao = SharedHolder021.ToDate(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20593)))
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20632)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196456) Then
                str555 = TypeHolder78.Replace(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20632))), ResourceStrings2.GetString2(35428), "")
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(420748)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196460) Then
                dec_tong_soquyetdinh_gao = SharedHolder58.ToDecimal(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(420748))))
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(341758)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196464) Then
                dec_tong_solydinh_gao = SharedHolder58.ToDecimal(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(341758))))
            End If

        Catch ex As Exception
            ' Ends the method before any rejection test or command, with the exception text as the
            ' result.
            Return ex.Message
        End Try

        ' Rejections are tested in order and the first match wins: the text against the empty
        ' string, then two tests comparing the totals with Decimal.Zero, then the date against the
        ' parsed resource date. Each sets str_sot instead of returning, so control falls through
        ' to the final Return.
        If SharedHolder048.Compare(str555, "", EmbeddedData.ReadInt32(196468) <> 0) = EmbeddedData.ReadInt32(196472) Then
            str_sot = ResourceStrings2.GetString2(321906)
        ElseIf SharedHolder732.Compare(dec_tong_solydinh_gao, Decimal.Zero) = EmbeddedData.ReadInt32(196476) Then
            str_sot = ResourceStrings2.GetString2(769783)
        ElseIf SharedHolder732.Compare(dec_tong_solydinh_gao, Decimal.Zero) > EmbeddedData.ReadInt32(196480) And SharedHolder732.Compare(dec_tong_soquyetdinh_gao, Decimal.Zero) = EmbeddedData.ReadInt32(196484) Then
            str_sot = ResourceStrings2.GetString2(769848)
        ElseIf SharedHolder1472.Compare(datetime_giao, Vortex.Parse(ResourceStrings2.GetString2(321979))) < EmbeddedData.ReadInt32(196488) Then
            str_sot = ResourceStrings2.GetString2(322000)
        Else

            ' The row-handle test picks the command. The first builds its text from id, the date,
            ' the stripped text and the totals, and stores a non-failing result in cell 20649. The
            ' other reads cell 20649 first and sends it at the end of its text.
            If InstanceHolder772.GetRowHandle(args) = EmbeddedData.ReadInt32(196492) Then

                ' Built innermost first: InstanceHolder02.ToText turns id into text, and the date
                ' is formatted with format string 19945. Each decimal has separator 36914 replaced
                ' by 48356 before it is joined with 36914 between the fields.
                dautudiembd = AppStartup.ExecuteCommand(DefaultHolder55.ToStr(InstanceHolder162.Concat(InstanceHolder162.Concat(
                    NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(
                    NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(
                    NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(NickelHolder.Concat(
                        ResourceStrings2.GetString2(769917), InstanceHolder02.ToText(id)),
                        ResourceStrings2.GetString2(40244)),
                        CommandKind.FormatDate(datetime_giao, ResourceStrings2.GetString2(19945))),
                        ResourceStrings2.GetString2(40244)),
                        TypeHolder78.Replace(str555, ResourceStrings2.GetString2(35428), "")),
                        ResourceStrings2.GetString2(62809)),
                        TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_tong_solydinh_gao), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))),
                        ResourceStrings2.GetString2(36914)),
                        TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_soluongsauChuyen), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))),
                        ResourceStrings2.GetString2(36914)),
                        InstanceHolder02.ToText(sothutuhang)),
                        ResourceStrings2.GetString2(36914)),
                    SharedHolder051.Map(sothutuhang > EmbeddedData.ReadInt32(196496), TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_tong_soquyetdinh_gao), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)), ResourceStrings2.GetString2(35431))),
                    ResourceStrings2.GetString2(43269))),
                    CType(EmbeddedData.ReadInt32(196500), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(196504), "", Nothing, "", DefaultOptions.Value)

                ' Only a non-failing result is stored. A failure shows resource message 40251, the
                ' same message every command in this class shows.
                If dautudiembd < EmbeddedData.ReadInt32(196508) Then
                    MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(196512), MsgBoxStyle), SessionSettings.Value)
                Else
                    SessionTokens.SetCellValue(gridView, InstanceHolder772.GetRowHandle(args), ResourceStrings2.GetString2(20649), dautudiembd)
                End If

            Else

                ' The row's current 20649 value is converted by InstanceHolder70.Convert2 outside
                ' the Try, so an exception from it is not handled by this method. The value closes
                ' the command text after 40374.
                int_sophanbontohop = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20649)))
                dautudiembd = AppStartup.ExecuteCommand(DefaultHolder55.ToStr(
                    InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                    InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                    InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(
                    InstanceHolder162.Concat(
                        ResourceStrings2.GetString2(770111), SharedHolder051.Map(sothutuhang > EmbeddedData.ReadInt32(196516), TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_tong_soquyetdinh_gao), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)), ResourceStrings2.GetString2(35431))),
                        ResourceStrings2.GetString2(770190)),
                        sothutuhang),
                        ResourceStrings2.GetString2(770211)),
                        TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_tong_solydinh_gao), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))),
                        ResourceStrings2.GetString2(770226)),
                        TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_soluongsauChuyen), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))),
                        ResourceStrings2.GetString2(40351)),
                        str555),
                        ResourceStrings2.GetString2(322436)),
                        CommandKind.FormatDate(datetime_giao, ResourceStrings2.GetString2(19945))),
                        ResourceStrings2.GetString2(40374)),
                        int_sophanbontohop)),
                    CType(EmbeddedData.ReadInt32(196520), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(196524), "", Nothing, "", DefaultOptions.Value)

                ' A failure shows the message box, while a success changes nothing in the grid.
                ' Either way str_sot, still unassigned, is returned as Nothing.
                If dautudiembd < EmbeddedData.ReadInt32(196528) Then
                    MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(196532), MsgBoxStyle), SessionSettings.Value)
                End If
            End If


        End If
        Return str_sot
    End Function

    ''' <summary>
    ''' Reads a count, an optional text and three decimal totals from the row. It rejects the row
    ''' when they all compare to their embedded constants together; otherwise it runs one command
    ''' built from an array of pieces. reference is placed only in the first branch's command, and
    ''' the method returns Nothing once past the check.
    ''' </summary>
    Public Shared Function ValidateRowReference(sender As Object, args As ValidateRowEventArgs, id As Integer, reference As String) As String
        Dim gridView As GridView = GridViewCaster.[TryCast](sender)

        Dim int_dem As Integer = EmbeddedData.ReadInt32(196596)
        Dim str_sothutuhang As String = ""

        Dim dec_tong_solydinh_gao As Decimal
        Dim dec_tong_soquyetdinh_gao As Decimal
        Dim dec_tong_soquyetdinh123456 As Decimal
        DecimalResetter.Reset(dec_tong_solydinh_gao)
        DecimalResetter.Reset(dec_tong_soquyetdinh_gao)
        DecimalResetter.Reset(dec_tong_soquyetdinh123456)
        Try
            ' int_dem keeps its embedded starting value when cell 54786 is DBNull. The rejection
            ' test below compares it with another embedded constant.
            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(54786)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196600) Then
                int_dem = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(54786)))
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(274182)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196604) Then
                ' A present text value has 35428 removed and is then wrapped in 35428 on both
                ' sides by TextFormatter.Concat, so the only occurrences of that string are the
                ' two delimiters. A DBNull cell gives resource string 35431 instead, placed
                ' without wrapping.
                str_sothutuhang = TextFormatter.Concat(ResourceStrings2.GetString2(35428), TypeHolder78.Replace(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(274182))), ResourceStrings2.GetString2(35428), ""), ResourceStrings2.GetString2(35428))
            Else
                str_sothutuhang = ResourceStrings2.GetString2(35431)
            End If

            ''--1
            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(58958)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196608) Then
                dec_tong_solydinh_gao = SharedHolder58.ToDecimal(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(58958))))
            End If
            ''--2
            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(48118)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196612) Then
                dec_tong_soquyetdinh_gao = SharedHolder58.ToDecimal(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(48118))))
            End If
            ''--3
            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(422864)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196616) Then
                ' The third total is read from column 422864 and, like the other two, keeps its
                ' reset value when the cell is DBNull.
                dec_tong_soquyetdinh123456 = SharedHolder58.ToDecimal(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(422864))))
            End If

        Catch ex As Exception
            Return ex.Message
        End Try

        ' All five tests are joined with And, which in VB evaluates every operand. The row is
        ' rejected with 770245 only when every total, the text and the count match their constants
        ' together.
        If SharedHolder732.Compare(dec_tong_solydinh_gao, Decimal.Zero) = EmbeddedData.ReadInt32(196620) And SharedHolder732.Compare(dec_tong_soquyetdinh_gao, Decimal.Zero) = EmbeddedData.ReadInt32(196624) And SharedHolder732.Compare(dec_tong_soquyetdinh123456, Decimal.Zero) = EmbeddedData.ReadInt32(196628) And SharedHolder048.Compare(str_sothutuhang, "", EmbeddedData.ReadInt32(196632) <> 0) = EmbeddedData.ReadInt32(196636) And int_dem = EmbeddedData.ReadInt32(196640) Then
            Return ResourceStrings2.GetString2(770245)
        Else
            ' Both branches build a String array sized by an embedded constant and fill each slot
            ' at an index also read from embedded data, then pass it to Cobalt.Join. Adding a
            ' piece means raising the size and giving the piece its own index.
            If InstanceHolder772.GetRowHandle(args) = EmbeddedData.ReadInt32(196644) Then
                Dim str_text() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(196648))
                str_text(EmbeddedData.ReadInt32(196652)) = ResourceStrings2.GetString2(770296)
                str_text(EmbeddedData.ReadInt32(196656)) = InstanceHolder02.ToText(id)
                str_text(EmbeddedData.ReadInt32(196660)) = ResourceStrings2.GetString2(62809)
                str_text(EmbeddedData.ReadInt32(196664)) = InstanceHolder02.ToText(int_dem)
                str_text(EmbeddedData.ReadInt32(196668)) = ResourceStrings2.GetString2(36914)
                str_text(EmbeddedData.ReadInt32(196672)) = str_sothutuhang
                str_text(EmbeddedData.ReadInt32(196676)) = ResourceStrings2.GetString2(36914)
                ' Each total is formatted, then any 36914 inside it is replaced by 48356, because
                ' the same 36914 string stands between the fields on either side.
                str_text(EmbeddedData.ReadInt32(196680)) = TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_tong_solydinh_gao), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                str_text(EmbeddedData.ReadInt32(196684)) = ResourceStrings2.GetString2(36914)
                str_text(EmbeddedData.ReadInt32(196688)) = TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_tong_soquyetdinh_gao), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                str_text(EmbeddedData.ReadInt32(196692)) = ResourceStrings2.GetString2(36914)
                str_text(EmbeddedData.ReadInt32(196696)) = TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_tong_soquyetdinh123456), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                str_text(EmbeddedData.ReadInt32(196700)) = ResourceStrings2.GetString2(42852)
                ' reference goes into the text as given, between 42852 and 18070, with no removal
                ' or replacement applied.
                str_text(EmbeddedData.ReadInt32(196704)) = reference
                str_text(EmbeddedData.ReadInt32(196708)) = ResourceStrings2.GetString2(18070)
                Dim result = AppStartup.ExecuteCommand(Cobalt.Join(str_text), CType(EmbeddedData.ReadInt32(196712), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(196716), "", Nothing, "", DefaultOptions.Value)
                If result < EmbeddedData.ReadInt32(196720) Then
                    Dim result1 = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(196724), MsgBoxStyle), SessionSettings.Value)
                Else
                    ' A non-failing result becomes the row's 20649 value, which the other branch
                    ' reads and sends whenever the row is validated through it.
                    SessionTokens.SetCellValue(gridView, InstanceHolder772.GetRowHandle(args), ResourceStrings2.GetString2(20649), result)
                End If
            Else
                ' The stored 20649 value is converted outside the Try, so an exception from
                ' Convert2 here is not handled by this method.
                Dim dautudiembd As Integer = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20649)))
                Dim str_text() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(196728))
                str_text(EmbeddedData.ReadInt32(196732)) = ResourceStrings2.GetString2(770456)
                str_text(EmbeddedData.ReadInt32(196736)) = InstanceHolder02.ToText(int_dem)
                str_text(EmbeddedData.ReadInt32(196740)) = ResourceStrings2.GetString2(770539)
                str_text(EmbeddedData.ReadInt32(196744)) = str_sothutuhang
                str_text(EmbeddedData.ReadInt32(196748)) = ResourceStrings2.GetString2(770560)
                str_text(EmbeddedData.ReadInt32(196752)) = TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_tong_solydinh_gao), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                str_text(EmbeddedData.ReadInt32(196756)) = ResourceStrings2.GetString2(770567)
                str_text(EmbeddedData.ReadInt32(196760)) = TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_tong_soquyetdinh_gao), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                str_text(EmbeddedData.ReadInt32(196764)) = ResourceStrings2.GetString2(770574)
                str_text(EmbeddedData.ReadInt32(196768)) = TypeHolder78.Replace(SharedHolder072.FormatDecimal(dec_tong_soquyetdinh123456), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356))
                str_text(EmbeddedData.ReadInt32(196772)) = ResourceStrings2.GetString2(185115)
                str_text(EmbeddedData.ReadInt32(196776)) = InstanceHolder02.ToText(dautudiembd)
                Dim result = AppStartup.ExecuteCommand(Cobalt.Join(str_text), CType(EmbeddedData.ReadInt32(196780), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(196784), "", Nothing, "", DefaultOptions.Value)
                If result < EmbeddedData.ReadInt32(196788) Then
                    Dim result1 = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(196792), MsgBoxStyle), SessionSettings.Value)
                End If
            End If
        End If
        ' Returns Nothing after either branch, including after a command failure already shown to
        ' the user.
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads seven text cells, strips 35428 from each and also 96991 from the third to fifth, and
    ''' rejects the row when the first value is empty. Otherwise it sends all seven values in one of
    ''' two commands. Only the rejection assigns message, so both success and command failure return
    ''' Nothing.
    ''' </summary>
    Public Shared Function ValidateRowFields(sender As Object, args As ValidateRowEventArgs, id As Integer) As String
        Dim gridView As GridView = GridViewCaster.[TryCast](sender)
        Dim value1 As String = ""
        Dim value2 As String = ""
        Dim value3 As String = ""
        Dim value4 As String = ""
        Dim value5 As String = ""
        Dim value6 As String = ""
        Dim value7 As String = ""
        Dim message As String
        Try

            ' Each value stays "" when its DBNull flag does not match the constant. Only value1 is
            ' tested for emptiness; the others go into the command even when empty.
            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(19811)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196860) Then
                value1 = TypeHolder78.Replace(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(19811))), ResourceStrings2.GetString2(35428), "")
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(53922)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196864) Then
                value2 = TypeHolder78.Replace(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(53922))), ResourceStrings2.GetString2(35428), "")
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(421802)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196868) Then
                ' Two removals are chained, 35428 first and then 96991, and only value3, value4
                ' and value5 get both.
                value3 = TypeHolder78.Replace(TypeHolder78.Replace(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(421802))), ResourceStrings2.GetString2(35428), ""), ResourceStrings2.GetString2(96991), "")
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(421865)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196872) Then
                value4 = TypeHolder78.Replace(TypeHolder78.Replace(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(421865))), ResourceStrings2.GetString2(35428), ""), ResourceStrings2.GetString2(96991), "")
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(421874)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196876) Then
                value5 = TypeHolder78.Replace(TypeHolder78.Replace(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(421874))), ResourceStrings2.GetString2(35428), ""), ResourceStrings2.GetString2(96991), "")
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(30106)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196880) Then
                value6 = TypeHolder78.Replace(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(30106))), ResourceStrings2.GetString2(35428), "")
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(79344)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196884) Then
                value7 = TypeHolder78.Replace(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(79344))), ResourceStrings2.GetString2(35428), "")
            End If

        Catch ex As Exception
            Return ex.Message
        End Try


        ' The value1 check comes before the row-handle test, so neither command runs for a row
        ' without a first value.
        If SharedHolder048.Compare(value1, "", EmbeddedData.ReadInt32(196888) <> 0) = EmbeddedData.ReadInt32(196892) Then
            message = ResourceStrings2.GetString2(770581)
        ElseIf InstanceHolder772.GetRowHandle(args) = EmbeddedData.ReadInt32(196896) Then
            ' id is followed by the seven values, each preceded by separator 40244, and the text
            ' closes with 18070. The values keep the order in which their cells were read.
            Dim str_text() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(196900))
            str_text(EmbeddedData.ReadInt32(196904)) = ResourceStrings2.GetString2(770638)
            str_text(EmbeddedData.ReadInt32(196908)) = InstanceHolder02.ToText(id)
            str_text(EmbeddedData.ReadInt32(196912)) = ResourceStrings2.GetString2(40244)
            str_text(EmbeddedData.ReadInt32(196916)) = value1
            str_text(EmbeddedData.ReadInt32(196920)) = ResourceStrings2.GetString2(40244)
            str_text(EmbeddedData.ReadInt32(196924)) = value2
            str_text(EmbeddedData.ReadInt32(196928)) = ResourceStrings2.GetString2(40244)
            str_text(EmbeddedData.ReadInt32(196932)) = value3
            str_text(EmbeddedData.ReadInt32(196936)) = ResourceStrings2.GetString2(40244)
            str_text(EmbeddedData.ReadInt32(196940)) = value4
            str_text(EmbeddedData.ReadInt32(196944)) = ResourceStrings2.GetString2(40244)
            str_text(EmbeddedData.ReadInt32(196948)) = value5
            str_text(EmbeddedData.ReadInt32(196952)) = ResourceStrings2.GetString2(40244)
            str_text(EmbeddedData.ReadInt32(196956)) = value6
            str_text(EmbeddedData.ReadInt32(196960)) = ResourceStrings2.GetString2(40244)
            str_text(EmbeddedData.ReadInt32(196964)) = value7
            str_text(EmbeddedData.ReadInt32(196968)) = ResourceStrings2.GetString2(18070)
            Dim result = AppStartup.ExecuteCommand(Cobalt.Join(str_text), CType(EmbeddedData.ReadInt32(196972), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(196976), "", Nothing, "", DefaultOptions.Value)
            If result < EmbeddedData.ReadInt32(196980) Then
                Dim result1 = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(196984), MsgBoxStyle), SessionSettings.Value)
            Else
                ' A non-failing result is stored in cell 20649, the same column the second branch
                ' below reads back.
                SessionTokens.SetCellValue(gridView, InstanceHolder772.GetRowHandle(args), ResourceStrings2.GetString2(20649), result)
            End If
        Else
            ' The second command pairs each value with its own resource fragment and ends with
            ' 40374 and the stored 20649 number. That number is converted outside the Try.
            Dim somucmucuthuoc As Integer = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20649)))
            Dim str_text() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(196988))
            str_text(EmbeddedData.ReadInt32(196992)) = ResourceStrings2.GetString2(770832)
            str_text(EmbeddedData.ReadInt32(196996)) = value1
            str_text(EmbeddedData.ReadInt32(197000)) = ResourceStrings2.GetString2(770917)
            str_text(EmbeddedData.ReadInt32(197004)) = value2
            str_text(EmbeddedData.ReadInt32(197008)) = ResourceStrings2.GetString2(770936)
            str_text(EmbeddedData.ReadInt32(197012)) = value3
            str_text(EmbeddedData.ReadInt32(197016)) = ResourceStrings2.GetString2(770953)
            str_text(EmbeddedData.ReadInt32(197020)) = value4
            str_text(EmbeddedData.ReadInt32(197024)) = ResourceStrings2.GetString2(770970)
            str_text(EmbeddedData.ReadInt32(197028)) = value5
            str_text(EmbeddedData.ReadInt32(197032)) = ResourceStrings2.GetString2(42995)
            str_text(EmbeddedData.ReadInt32(197036)) = value6
            str_text(EmbeddedData.ReadInt32(197040)) = ResourceStrings2.GetString2(770985)
            str_text(EmbeddedData.ReadInt32(197044)) = value7
            str_text(EmbeddedData.ReadInt32(197048)) = ResourceStrings2.GetString2(40374)
            str_text(EmbeddedData.ReadInt32(197052)) = InstanceHolder02.ToText(somucmucuthuoc)
            Dim result = AppStartup.ExecuteCommand(Cobalt.Join(str_text), CType(EmbeddedData.ReadInt32(197056), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(197060), "", Nothing, "", DefaultOptions.Value)
            If result < EmbeddedData.ReadInt32(197064) Then
                Dim result1 = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(197068), MsgBoxStyle), SessionSettings.Value)
            End If
        End If
        ' message is assigned only by the rejection branch, so every path through a command
        ' returns Nothing.
        Return message
    End Function

    ''' <summary>
    ''' Rejects the row when any of three required cells is DBNull, checking them in a fixed order
    ''' with a separate message for each. It then sends a command with a formatted date, two wrapped
    ''' texts and a description whose separator characters have been replaced. key is used only by
    ''' the first branch, and every path past the checks returns Nothing.
    ''' </summary>
    Public Shared Function ValidateRowKey(sender As Object, args As ValidateRowEventArgs, id As Integer, key As Integer) As String
        Dim gridView As GridView = GridViewCaster.[TryCast](sender)

        Dim ngayQuyetDinh As String = ""
        ' nam starts as resource string 35431 but is overwritten below whenever execution gets
        ' past the required-cell checks.
        Dim nam As String = ResourceStrings2.GetString2(35431)
        Dim soQuyetDinh As String = ""
        Dim noiDung As String = ""
        Dim sothutuhang As Integer
        Try
            ' The order decides which message appears when several cells are missing: date cell
            ' 20593 first, then 321294, then 20632.
            If ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20593)) Is DBNull.Value Then
                Return ResourceStrings2.GetString2(363450)
            ElseIf ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(321294)) Is DBNull.Value Then
                Return ResourceStrings2.GetString2(771010)
            ElseIf ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20632)) Is DBNull.Value Then
                Return ResourceStrings2.GetString2(59720)
            End If
        Catch ex As Exception
        End Try

        ' These reads sit outside the Try, whose empty Catch drops any exception from the checks
        ' above and lets execution continue here. An exception from ToDate or the other
        ' conversions below therefore reaches the caller.
        ngayQuyetDinh = TextFormatter.Concat(ResourceStrings2.GetString2(35428), CommandKind.FormatDate(SharedHolder021.ToDate(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20593))), ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(35428))
        ' soQuyetDinh and nam follow one recipe: the cell is concatenated with "" by
        ' InstanceHolder162.Concat, turned to text, stripped of 35428 and wrapped in 35428. nam
        ' comes from column 322578, which ValidateRowAgainstTable reads as str456.
        soQuyetDinh = DefaultHolder55.ToStr(InstanceHolder162.Concat(InstanceHolder162.Concat(ResourceStrings2.GetString2(35428), TypeHolder78.Replace(DefaultHolder55.ToStr(InstanceHolder162.Concat(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20632)), "")), ResourceStrings2.GetString2(35428), "")), ResourceStrings2.GetString2(35428)))
        ' noiDung gets both treatments, 36914 becoming 48356 and then 35428 removed, and it is
        ' placed without wrapping.
        noiDung = TypeHolder78.Replace(TypeHolder78.Replace(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(321294))), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)), ResourceStrings2.GetString2(35428), "")
        nam = DefaultHolder55.ToStr(InstanceHolder162.Concat(InstanceHolder162.Concat(ResourceStrings2.GetString2(35428), TypeHolder78.Replace(DefaultHolder55.ToStr(InstanceHolder162.Concat(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(322578)), "")), ResourceStrings2.GetString2(35428), "")), ResourceStrings2.GetString2(35428)))

        ' The first branch sends id and key ahead of the four values. The second sends the values
        ' after their own fragments and ends with 185115 and the row's stored 20649 number.
        If InstanceHolder772.GetRowHandle(args) = EmbeddedData.ReadInt32(197136) Then
            Dim str_text() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(197140))
            str_text(EmbeddedData.ReadInt32(197144)) = ResourceStrings2.GetString2(771043)
            str_text(EmbeddedData.ReadInt32(197148)) = InstanceHolder02.ToText(id)
            str_text(EmbeddedData.ReadInt32(197152)) = ResourceStrings2.GetString2(40244)
            str_text(EmbeddedData.ReadInt32(197156)) = InstanceHolder02.ToText(key)
            str_text(EmbeddedData.ReadInt32(197160)) = ResourceStrings2.GetString2(62809)
            str_text(EmbeddedData.ReadInt32(197164)) = ngayQuyetDinh
            str_text(EmbeddedData.ReadInt32(197168)) = ResourceStrings2.GetString2(36914)
            str_text(EmbeddedData.ReadInt32(197172)) = nam
            str_text(EmbeddedData.ReadInt32(197176)) = ResourceStrings2.GetString2(36914)
            str_text(EmbeddedData.ReadInt32(197180)) = noiDung
            str_text(EmbeddedData.ReadInt32(197184)) = ResourceStrings2.GetString2(36914)
            str_text(EmbeddedData.ReadInt32(197188)) = soQuyetDinh
            str_text(EmbeddedData.ReadInt32(197192)) = ResourceStrings2.GetString2(43269)
            Dim result = AppStartup.ExecuteCommand(Cobalt.Join(str_text), CType(EmbeddedData.ReadInt32(197196), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(197200), "", Nothing, "", DefaultOptions.Value)
            If result < EmbeddedData.ReadInt32(197204) Then
                Dim result1 = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(197208), MsgBoxStyle), SessionSettings.Value)
            Else
                ' A non-failing result becomes cell 20649, which the second branch converts and
                ' sends on later validations of this row.
                SessionTokens.SetCellValue(gridView, InstanceHolder772.GetRowHandle(args), ResourceStrings2.GetString2(20649), result)
            End If
        Else
            ' sothutuhang here holds the row's 20649 value, converted by Convert2 with no handler
            ' around it.
            sothutuhang = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20649)))
            Dim str_text() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(197212))
            str_text(EmbeddedData.ReadInt32(197216)) = ResourceStrings2.GetString2(771223)
            str_text(EmbeddedData.ReadInt32(197220)) = nam
            str_text(EmbeddedData.ReadInt32(197224)) = ResourceStrings2.GetString2(771310)
            str_text(EmbeddedData.ReadInt32(197228)) = noiDung
            str_text(EmbeddedData.ReadInt32(197232)) = ResourceStrings2.GetString2(361465)
            str_text(EmbeddedData.ReadInt32(197236)) = ngayQuyetDinh
            str_text(EmbeddedData.ReadInt32(197240)) = ResourceStrings2.GetString2(361480)
            str_text(EmbeddedData.ReadInt32(197244)) = soQuyetDinh
            str_text(EmbeddedData.ReadInt32(197248)) = ResourceStrings2.GetString2(185115)
            str_text(EmbeddedData.ReadInt32(197252)) = InstanceHolder02.ToText(sothutuhang)
            Dim result = AppStartup.ExecuteCommand(Cobalt.Join(str_text), CType(EmbeddedData.ReadInt32(197256), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(197260), "", Nothing, "", DefaultOptions.Value)
            If result < EmbeddedData.ReadInt32(197264) Then
                Dim result1 = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(197268), MsgBoxStyle), SessionSettings.Value)
            End If
        End If

        ' Returns Nothing on every path past the required-cell checks, whether or not the command
        ' failed.
        Return Nothing
    End Function

    ''' <summary>
    ''' Reads a year text, a text cell, a type number and eight date cells, builds a description
    ''' noidung from the type and from which dates are present, and runs one command that always
    ''' ends with the row's stored 20649 value. Unlike the other methods it has no row-handle branch
    ''' and shows exceptions in a message box instead of returning them. It returns noidung only
    ''' when the command does not fail.
    ''' </summary>
    Public Shared Function ValidateRowTotals(sender As Object, args As ValidateRowEventArgs, id As Integer) As String
        Dim gridView As GridView = GridViewCaster.[TryCast](sender)

        Dim nam As String = ""
        Dim str_sothutuhang As String = ""
        Dim noidung As String = ""
        Dim tungay As String = ""
        Dim tuden As String = ""
        Dim Soquyetdinh As String = ""
        Dim ngayquyetdinh As String = ""
        Dim soquyetdinhghidanh As String = ""
        Dim tusoluong As String = ""
        Dim botrimathang As String = ""
        Dim Namquyetdinh As String = ""
        Dim tuNam As String = ""
        ' int_loai keeps the Integer default of zero when its cell is DBNull, and that value still
        ' goes through the Select Case below.
        Dim int_loai As Integer
        Dim sophanbontohop As Integer
        Dim ketqua As String
        Try

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(367785)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(197328) Then
                ' nam gets 36914 replaced by 48356 and 35428 removed, the same treatment noiDung
                ' gets in ValidateRowKey.
                nam = TypeHolder78.Replace(TypeHolder78.Replace(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(367785))), ResourceStrings2.GetString2(36914), ResourceStrings2.GetString2(48356)), ResourceStrings2.GetString2(35428), "")
            End If
            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20632)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(197332) Then
                str_sothutuhang = TypeHolder78.Replace(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20632))), ResourceStrings2.GetString2(35428), "")
            End If
            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(367678)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(197336) Then
                int_loai = InstanceHolder402.ToInteger(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(367678))))
            End If

            ' Each of the eight date cells is converted by SharedHolder021.ToDate, formatted with
            ' 19945 and wrapped in 35428, whatever its variable is named. A DBNull cell gives
            ' 35431 instead, and the tests below compare against that same 35431.
            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(367953)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(197340) Then
                tungay = TextFormatter.Concat(ResourceStrings2.GetString2(35428), CommandKind.FormatDate(SharedHolder021.ToDate(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(367953))), ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(35428))
            Else
                tungay = ResourceStrings2.GetString2(35431)
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(368038)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(197344) Then
                tuden = TextFormatter.Concat(ResourceStrings2.GetString2(35428), CommandKind.FormatDate(SharedHolder021.ToDate(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(368038))), ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(35428))
            Else
                tuden = ResourceStrings2.GetString2(35431)
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(367989)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(197348) Then
                Soquyetdinh = TextFormatter.Concat(ResourceStrings2.GetString2(35428), CommandKind.FormatDate(SharedHolder021.ToDate(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(367989))), ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(35428))
            Else
                Soquyetdinh = ResourceStrings2.GetString2(35431)
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(368076)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(197352) Then
                ngayquyetdinh = TextFormatter.Concat(ResourceStrings2.GetString2(35428), CommandKind.FormatDate(SharedHolder021.ToDate(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(368076))), ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(35428))
            Else
                ngayquyetdinh = ResourceStrings2.GetString2(35431)
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(368135)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(197356) Then
                soquyetdinhghidanh = TextFormatter.Concat(ResourceStrings2.GetString2(35428), CommandKind.FormatDate(SharedHolder021.ToDate(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(368135))), ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(35428))
            Else
                soquyetdinhghidanh = ResourceStrings2.GetString2(35431)
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(78708)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(197360) Then
                tusoluong = TextFormatter.Concat(ResourceStrings2.GetString2(35428), CommandKind.FormatDate(SharedHolder021.ToDate(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(78708))), ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(35428))
            Else
                tusoluong = ResourceStrings2.GetString2(35431)
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(80232)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(197364) Then
                botrimathang = TextFormatter.Concat(ResourceStrings2.GetString2(35428), CommandKind.FormatDate(SharedHolder021.ToDate(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(80232))), ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(35428))
            Else
                botrimathang = ResourceStrings2.GetString2(35431)
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(368240)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(197368) Then
                Namquyetdinh = TextFormatter.Concat(ResourceStrings2.GetString2(35428), CommandKind.FormatDate(SharedHolder021.ToDate(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(368240))), ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(35428))
            Else
                Namquyetdinh = ResourceStrings2.GetString2(35431)
            End If

            If If(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(368293)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(197372) Then
                tuNam = TextFormatter.Concat(ResourceStrings2.GetString2(35428), CommandKind.FormatDate(SharedHolder021.ToDate(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(368293))), ResourceStrings2.GetString2(19945)), ResourceStrings2.GetString2(35428))
            Else
                tuNam = ResourceStrings2.GetString2(35431)
            End If

            ' int_loai chooses how noidung is built. The two listed cases pick a fixed resource
            ' text from how tungay and Soquyetdinh compare against 35431, and
            ' ValueConverter.Convert turns the inner choice into the value passed to the outer
            ' Map.
            Select Case int_loai
                Case EmbeddedData.ReadInt32(197376)
                    noidung = DefaultHolder55.ToStr(SharedHolder051.Map(SharedHolder048.Compare(tungay, ResourceStrings2.GetString2(35431), EmbeddedData.ReadInt32(197380) <> 0) = EmbeddedData.ReadInt32(197384), ResourceStrings2.GetString2(732312), ValueConverter.Convert(SharedHolder051.Map(SharedHolder048.Compare(Soquyetdinh, ResourceStrings2.GetString2(35431), EmbeddedData.ReadInt32(197388) <> 0) = EmbeddedData.ReadInt32(197392), ResourceStrings2.GetString2(732317), ResourceStrings2.GetString2(732322)))))
                Case EmbeddedData.ReadInt32(197396)
                    noidung = DefaultHolder55.ToStr(SharedHolder051.Map(SharedHolder048.Compare(tungay, ResourceStrings2.GetString2(35431), EmbeddedData.ReadInt32(197400) <> 0) = EmbeddedData.ReadInt32(197404), ResourceStrings2.GetString2(732549), ValueConverter.Convert(SharedHolder051.Map(SharedHolder048.Compare(Soquyetdinh, ResourceStrings2.GetString2(35431), EmbeddedData.ReadInt32(197408) <> 0) = EmbeddedData.ReadInt32(197412), ResourceStrings2.GetString2(492601), ResourceStrings2.GetString2(732554)))))
                Case Else
                    ' In the default case tuden is tested first. When it passes, noidung starts
                    ' from 732334 and gains one fragment for each of ngayquyetdinh, tusoluong,
                    ' botrimathang, Namquyetdinh and tuNam that passes its test, in that order.
                    ' For example, if only ngayquyetdinh and tuNam pass, the text is 732334
                    ' followed by 21264 and then 771325.
                    If If(SharedHolder048.Compare(tuden, ResourceStrings2.GetString2(35431), EmbeddedData.ReadInt32(197416) <> 0) = EmbeddedData.ReadInt32(197420), 1, 0) = EmbeddedData.ReadInt32(197424) Then
                        noidung = ResourceStrings2.GetString2(732334)
                        If If(SharedHolder048.Compare(ngayquyetdinh, ResourceStrings2.GetString2(35431), EmbeddedData.ReadInt32(197452) <> 0) = EmbeddedData.ReadInt32(197456), 1, 0) = EmbeddedData.ReadInt32(197460) Then
                            noidung = NickelHolder.Concat(noidung, ResourceStrings2.GetString2(21264))
                        End If
                        If If(SharedHolder048.Compare(tusoluong, ResourceStrings2.GetString2(35431), EmbeddedData.ReadInt32(197464) <> 0) = EmbeddedData.ReadInt32(197468), 1, 0) = EmbeddedData.ReadInt32(197472) Then
                            noidung = NickelHolder.Concat(noidung, ResourceStrings2.GetString2(21267))
                        End If
                        If If(SharedHolder048.Compare(botrimathang, ResourceStrings2.GetString2(35431), EmbeddedData.ReadInt32(197476) <> 0) = EmbeddedData.ReadInt32(197480), 1, 0) = EmbeddedData.ReadInt32(197484) Then
                            noidung = NickelHolder.Concat(noidung, ResourceStrings2.GetString2(478013))
                        End If
                        If If(SharedHolder048.Compare(Namquyetdinh, ResourceStrings2.GetString2(35431), EmbeddedData.ReadInt32(197488) <> 0) = EmbeddedData.ReadInt32(197492), 1, 0) = EmbeddedData.ReadInt32(197496) Then
                            noidung = NickelHolder.Concat(noidung, ResourceStrings2.GetString2(492604))
                        End If
                        If If(SharedHolder048.Compare(tuNam, ResourceStrings2.GetString2(35431), EmbeddedData.ReadInt32(197500) <> 0) = EmbeddedData.ReadInt32(197504), 1, 0) = EmbeddedData.ReadInt32(197508) Then
                            noidung = NickelHolder.Concat(noidung, ResourceStrings2.GetString2(771325))
                        End If
                    ElseIf If(SharedHolder048.Compare(Soquyetdinh, ResourceStrings2.GetString2(35431), EmbeddedData.ReadInt32(197428) <> 0) = EmbeddedData.ReadInt32(197432), 1, 0) = EmbeddedData.ReadInt32(197436) Then
                        ' Reached only when the tuden test fails. Soquyetdinh is then checked
                        ' before tungay, and when neither passes, noidung falls back to 732329.
                        noidung = ResourceStrings2.GetString2(277975)
                    ElseIf If(SharedHolder048.Compare(tungay, ResourceStrings2.GetString2(35431), EmbeddedData.ReadInt32(197440) <> 0) = EmbeddedData.ReadInt32(197444), 1, 0) = EmbeddedData.ReadInt32(197448) Then
                        noidung = ResourceStrings2.GetString2(21258)
                    Else
                        noidung = ResourceStrings2.GetString2(732329)
                    End If
            End Select

        Catch ex As Exception
            ' An exception anywhere in the reads or the description is shown in a message box with
            ' the same embedded style as the command failure below. Nothing is returned and no
            ' command runs.
            MessageBoxHelper.ShowMessage(ex.Message, CType(EmbeddedData.ReadInt32(197632), MsgBoxStyle), SessionSettings.Value)
            Return Nothing
        End Try
        ' The stored 20649 value is converted after the Try has ended, so a failure here is not
        ' handled by this method. Every call that gets this far sends a command ending with this
        ' number.
        sophanbontohop = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetCellValue(gridView, ResourceStrings2.GetString2(20649)))
        ' The array receives 26 pieces, each at an index read from embedded data: the year text,
        ' noidung, the ten wrapped or substituted date values and the text cell, each after its
        ' own fragment, then 40374 and the number.
        Dim str_text() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(197512))
        str_text(EmbeddedData.ReadInt32(197516)) = ResourceStrings2.GetString2(771328)
        str_text(EmbeddedData.ReadInt32(197520)) = nam
        str_text(EmbeddedData.ReadInt32(197524)) = ResourceStrings2.GetString2(771411)
        str_text(EmbeddedData.ReadInt32(197528)) = noidung
        str_text(EmbeddedData.ReadInt32(197532)) = ResourceStrings2.GetString2(771432)
        str_text(EmbeddedData.ReadInt32(197536)) = tungay
        str_text(EmbeddedData.ReadInt32(197540)) = ResourceStrings2.GetString2(771449)
        str_text(EmbeddedData.ReadInt32(197544)) = tuden
        str_text(EmbeddedData.ReadInt32(197548)) = ResourceStrings2.GetString2(771466)
        str_text(EmbeddedData.ReadInt32(197552)) = Soquyetdinh
        str_text(EmbeddedData.ReadInt32(197556)) = ResourceStrings2.GetString2(771481)
        str_text(EmbeddedData.ReadInt32(197560)) = ngayquyetdinh
        str_text(EmbeddedData.ReadInt32(197564)) = ResourceStrings2.GetString2(771496)
        str_text(EmbeddedData.ReadInt32(197568)) = soquyetdinhghidanh
        str_text(EmbeddedData.ReadInt32(197572)) = ResourceStrings2.GetString2(771521)
        str_text(EmbeddedData.ReadInt32(197576)) = tusoluong
        str_text(EmbeddedData.ReadInt32(197580)) = ResourceStrings2.GetString2(771542)
        str_text(EmbeddedData.ReadInt32(197584)) = botrimathang
        str_text(EmbeddedData.ReadInt32(197588)) = ResourceStrings2.GetString2(771561)
        str_text(EmbeddedData.ReadInt32(197592)) = Namquyetdinh
        str_text(EmbeddedData.ReadInt32(197596)) = ResourceStrings2.GetString2(771574)
        str_text(EmbeddedData.ReadInt32(197600)) = tuNam
        str_text(EmbeddedData.ReadInt32(197604)) = ResourceStrings2.GetString2(40351)
        str_text(EmbeddedData.ReadInt32(197608)) = str_sothutuhang
        str_text(EmbeddedData.ReadInt32(197612)) = ResourceStrings2.GetString2(40374)
        str_text(EmbeddedData.ReadInt32(197616)) = InstanceHolder02.ToText(sophanbontohop)
        ' ketqua is assigned only when the result is not below the embedded constant. A failed
        ' command therefore returns Nothing after its message box, and a successful one returns
        ' the description built above.
        Dim result = AppStartup.ExecuteCommand(Cobalt.Join(str_text), CType(EmbeddedData.ReadInt32(197620), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(197624), "", Nothing, "", DefaultOptions.Value)
        If result < EmbeddedData.ReadInt32(197628) Then
            Dim result1 = MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(40251), CType(EmbeddedData.ReadInt32(197632), MsgBoxStyle), SessionSettings.Value)
        Else
            ketqua = noidung
        End If
        Return ketqua
    End Function

End Class
