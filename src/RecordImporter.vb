' Builds a string array of parameters from a scraped report and passes it to
' AppStartup.ExecuteCommand, then returns a Boolean chosen by comparing the result code with a
' threshold. ImportRecord sends the report's revision and number with a location that is never
' assigned. ImportRecordFromPath first extracts a location from sourceText, splits it into an
' issue date and a code, and may add two formatted entries. Both functions write to the shared
' fields _resultCode and ShowWarnings, so those fields keep whatever the latest call left. Any
' exception is passed to CommandKind.RunGuarded, then either InstanceHolder12.Execute runs
' (debugger attached) or a message box is shown.
Partial Public NotInheritable Class RecordImporter

    ''' <summary>
    ''' Receives the return value of each ExecuteCommand call and is compared with an embedded
    ''' threshold right after.
    ''' </summary>
    Private Shared _resultCode As Integer
    ''' <summary>
    ''' Set at the start of every call from the issue-date comparison; ImportRecord reads it to
    ''' decide whether two revision entries are written.
    ''' </summary>
    Private Shared ShowWarnings As Boolean

    Public Shared Function ImportRecord(report As PageScraper.Report, sourceText As String, targetKey As String, table As DataTable, fileName As String) As Boolean
        Dim location As String = Nothing
        Dim values As String()
        Dim statusText As String

        ' Array length comes from embedded data; slots are filled by index below, and any slot not
        ' written keeps whatever StringArrayFactory put there.
        values = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(186612))
        Try
            ' Compares report.IssuedOn with a named column of one row of table, using a Boolean
            ' flag from embedded data; both branches set ShowWarnings from embedded values, so
            ' each outcome is fixed by those values.
            If SharedHolder83.AreEqual(report.IssuedOn, SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(186616)), ResourceStrings2.GetString2(88375)), EmbeddedData.ReadInt32(186620) <> 0) Then
                ShowWarnings = EmbeddedData.ReadInt32(186624) <> 0
            Else
                ShowWarnings = EmbeddedData.ReadInt32(186628) <> 0
            End If

            statusText = ResourceStrings2.GetString2(750320)

            ' Each entry wraps the revision text between a prefix and the same suffix string that
            ' ImportRecordFromPath strips from the location.
            If ShowWarnings Then
                values(EmbeddedData.ReadInt32(186632)) = TextFormatter.Concat(ResourceStrings2.GetString2(750371), InstanceHolder02.ToText(report.Revision), ResourceStrings2.GetString2(35428))
                values(EmbeddedData.ReadInt32(186636)) = TextFormatter.Concat(ResourceStrings2.GetString2(750482), InstanceHolder02.ToText(report.Revision), ResourceStrings2.GetString2(35428))
            End If

            ' location stays Nothing in this function, so no extracted location is passed between
            ' the two fixed strings and the report number.
            values(EmbeddedData.ReadInt32(186640)) = SharedHolder432.Concat(ResourceStrings2.GetString2(108629), location, ResourceStrings2.GetString2(108742), InstanceHolder02.ToText(report.Number))

            ' Three text arguments are empty and the connection kind is cast from embedded data;
            ' the named command receives values as its parameter list.
            _resultCode = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(186644), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(186648), "", Nothing, ResourceStrings2.GetString2(80597), values)

            ' A result below the threshold returns early; otherwise control reaches the final
            ' return, which reads a different embedded value.
            If _resultCode < EmbeddedData.ReadInt32(186652) Then
                Return EmbeddedData.ReadInt32(186656) <> 0
            End If

        Catch ex As Exception
            ' The error text, sourceText and the current user name and password go to RunGuarded
            ' together with ErrorHolder.Error.
            CommandKind.RunGuarded(ResourceStrings2.GetString2(750599), sourceText, ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, Nothing, ErrorHolder.Error)

            ' With a debugger attached, no message box is shown.
            If PhotoHolder046.IsDebuggerAttached() Then
                InstanceHolder12.Execute()
            Else
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(750682), CType(EmbeddedData.ReadInt32(186660), MsgBoxStyle), SessionSettings.Value)
            End If

            Return EmbeddedData.ReadInt32(186664) <> 0
        End Try

        Return EmbeddedData.ReadInt32(186668) <> 0
    End Function

    Public Shared Function ImportRecordFromPath(report As PageScraper.Report, sourceText As String, targetKey As String, table As DataTable, fileName As String) As Boolean
        Dim parts As String() = Nothing
        Dim location As String = Nothing
        Dim code As String = Nothing
        Dim issueDate As DateTime
        Dim values As String()
        Dim statusText As String
        Dim separators As Char()
        Dim innerSeparators As Char()
        Dim pieces As String()

        values = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(186732))
        Try
            If SharedHolder83.AreEqual(report.IssuedOn, SingletonHolder32.GetValue(ColumnAccessor.GetItem(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(186736)), ResourceStrings2.GetString2(88375)), EmbeddedData.ReadInt32(186740) <> 0) Then
                ShowWarnings = EmbeddedData.ReadInt32(186744) <> 0
            Else
                ShowWarnings = EmbeddedData.ReadInt32(186748) <> 0
            End If

            ' Picks how to cut the location out of sourceText: the first marker, then a second
            ' marker with a start and end string, else the same start string with no end string;
            ' the common suffix is then removed from the result.
            If SlotHolder011.Contains(sourceText, ResourceStrings2.GetString2(750818), CType(EmbeddedData.ReadInt32(186752), CompareMethod)) Then
                location = TypeHolder78.ReplaceText(CommandKind.ExtractText(sourceText, ResourceStrings2.GetString2(750857), "", EmbeddedData.ReadInt32(186756), EmbeddedData.ReadInt32(186760) <> 0, "", EmbeddedData.ReadInt32(186764) <> 0), ResourceStrings2.GetString2(35428), "")
            ElseIf SlotHolder011.Contains(sourceText, ResourceStrings2.GetString2(750896), CType(EmbeddedData.ReadInt32(186768), CompareMethod)) Then
                location = TypeHolder78.ReplaceText(CommandKind.ExtractText(sourceText, ResourceStrings2.GetString2(750911), ResourceStrings2.GetString2(750948), EmbeddedData.ReadInt32(186772), EmbeddedData.ReadInt32(186776) <> 0, "", EmbeddedData.ReadInt32(186780) <> 0), ResourceStrings2.GetString2(35428), "")
            Else
                location = TypeHolder78.ReplaceText(CommandKind.ExtractText(sourceText, ResourceStrings2.GetString2(750911), "", EmbeddedData.ReadInt32(186784), EmbeddedData.ReadInt32(186788) <> 0, "", EmbeddedData.ReadInt32(186792) <> 0), ResourceStrings2.GetString2(35428), "")
            End If

            statusText = ResourceStrings2.GetString2(750959)

            ' Splits location on one character, takes one piece, and splits that again; the date
            ' is counted back from the end of parts, so if the offset were 1 and parts had 4
            ' items, parts(3) would be used.
            If SlotHolder011.Contains(location, ResourceStrings2.GetString2(750996), CType(EmbeddedData.ReadInt32(186796), CompareMethod)) Then
                separators = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(186800))
                separators(EmbeddedData.ReadInt32(186804)) = ChrW(EmbeddedData.ReadInt32(186808))
                Dim firstPart As String = InstanceHolder773.SplitText(location, separators)(EmbeddedData.ReadInt32(186812))
                innerSeparators = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(186816))
                innerSeparators(EmbeddedData.ReadInt32(186820)) = ChrW(EmbeddedData.ReadInt32(186824))
                parts = InstanceHolder773.SplitText(firstPart, innerSeparators)
                issueDate = Vortex.ToDate(TypeHolder106.Clean(parts(parts.Count() - EmbeddedData.ReadInt32(186828))))
                code = TypeHolder106.Clean(parts(EmbeddedData.ReadInt32(186832)))
            Else
                ' The If(...,1,0) turns the Contains result into 0 or 1 and compares it with an
                ' embedded value, so whether this branch runs when the marker is present or absent
                ' depends on that value.
                If If(SlotHolder011.Contains(location, ResourceStrings2.GetString2(751005), CType(EmbeddedData.ReadInt32(186836), CompareMethod)), 1, 0) = EmbeddedData.ReadInt32(186840) Then
                    Dim trimmed As String = TypeHolder78.ReplaceText(location, ResourceStrings2.GetString2(751016), "")
                    innerSeparators = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(186844))
                    innerSeparators(EmbeddedData.ReadInt32(186848)) = ChrW(EmbeddedData.ReadInt32(186852))
                    parts = InstanceHolder773.SplitText(trimmed, innerSeparators)
                    issueDate = Vortex.ToDate(TypeHolder106.Clean(parts(parts.Count() - EmbeddedData.ReadInt32(186856))))

                    ' With one part count, code is a single cleaned part; with another, two
                    ' cleaned parts are joined by a separator; any other count leaves code
                    ' Nothing.
                    If StringArrayHelper.GetLength(parts) = EmbeddedData.ReadInt32(186860) Then
                        code = TypeHolder106.Clean(parts(EmbeddedData.ReadInt32(186864)))
                    ElseIf StringArrayHelper.GetLength(parts) = EmbeddedData.ReadInt32(186868) Then
                        code = TextFormatter.Concat(TypeHolder106.Clean(parts(EmbeddedData.ReadInt32(186872))), ResourceStrings2.GetString2(411121), TypeHolder106.Clean(parts(EmbeddedData.ReadInt32(186876))))
                    End If
                End If
            End If

            ' If neither branch above set them, code is Nothing and issueDate keeps DateTime's
            ' default value; the CompareText result goes through the same 0/1 test against an
            ' embedded value.
            If If(SharedHolder048.CompareText(code, "", EmbeddedData.ReadInt32(186880) <> 0) = EmbeddedData.ReadInt32(186884), 1, 0) = EmbeddedData.ReadInt32(186888) Then
                ' Each entry is built from five pieces joined by Cobalt.Join: a prefix, the
                ' formatted date (or the code), a separator, the revision and the common suffix.
                pieces = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(186896))
                pieces(EmbeddedData.ReadInt32(186900)) = ResourceStrings2.GetString2(751055)
                pieces(EmbeddedData.ReadInt32(186904)) = CommandKind.FormatDate(issueDate, ResourceStrings2.GetString2(19945))
                pieces(EmbeddedData.ReadInt32(186908)) = ResourceStrings2.GetString2(748197)
                pieces(EmbeddedData.ReadInt32(186912)) = InstanceHolder02.ToText(report.Revision)
                pieces(EmbeddedData.ReadInt32(186916)) = ResourceStrings2.GetString2(35428)
                values(EmbeddedData.ReadInt32(186892)) = Cobalt.Join(pieces)

                pieces = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(186924))
                pieces(EmbeddedData.ReadInt32(186928)) = ResourceStrings2.GetString2(751136)
                pieces(EmbeddedData.ReadInt32(186932)) = code
                pieces(EmbeddedData.ReadInt32(186936)) = ResourceStrings2.GetString2(748197)
                pieces(EmbeddedData.ReadInt32(186940)) = InstanceHolder02.ToText(report.Revision)
                pieces(EmbeddedData.ReadInt32(186944)) = ResourceStrings2.GetString2(35428)
                values(EmbeddedData.ReadInt32(186920)) = Cobalt.Join(pieces)
            End If

            ' Same entry as in ImportRecord, but location now holds the extracted text.
            values(EmbeddedData.ReadInt32(186948)) = SharedHolder432.Concat(ResourceStrings2.GetString2(108629), location, ResourceStrings2.GetString2(108742), InstanceHolder02.ToText(report.Number))

            ' Uses a different command name than ImportRecord, with the same connection pattern.
            _resultCode = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(186952), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(186956), "", Nothing, ResourceStrings2.GetString2(455341), values)

            ' Early return below the threshold, as in ImportRecord.
            If _resultCode < EmbeddedData.ReadInt32(186960) Then
                Return EmbeddedData.ReadInt32(186964) <> 0
            End If

        Catch ex As Exception
            ' Same error handling as ImportRecord, with its own message strings.
            CommandKind.RunGuarded(ResourceStrings2.GetString2(751211), sourceText, ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, Nothing, ErrorHolder.Error)

            If PhotoHolder046.IsDebuggerAttached() Then
                InstanceHolder12.Execute()
            Else
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(751280), CType(EmbeddedData.ReadInt32(186968), MsgBoxStyle), SessionSettings.Value)
            End If

            Return EmbeddedData.ReadInt32(186972) <> 0
        End Try

        Return EmbeddedData.ReadInt32(186976) <> 0
    End Function

End Class
