Imports HtmlAgilityPack

Partial Public NotInheritable Class PageScraper

    ''' <summary>
    ''' Reads a page of labelled cells into one ProjectCosts, looks up a record by code, key and the
    ''' scraped Year, and then runs one command that takes a parameters array built from the scraped
    ''' amounts. The Boolean comes from several exits: the early return when the row check matches,
    ''' the two outcomes of the command's affected count, the Catch block, and the final False when
    ''' the lookup check does not match. The form argument is optional, and each use of it sits
    ''' behind a QuartzHolder.Invoke(form) check.
    ''' </summary>
    Public Shared Function TryScrapeRows(html As String, code As String, key As String, Optional form As ImportForm2 = Nothing) As Boolean
        ' costs is created before the Try, so any property that no matching label sets keeps the
        ' value ProjectCosts starts with, and those starting values still flow into the lookup
        ' arguments and the statement built below.
        Dim costs As New ProjectCosts
        Try
            ' The same status string goes either to Sable or to form.AppendNote. The Else branch
            ' calls a member of form, so this check decides whether form is touched at all when
            ' the caller left it as Nothing.
            If QuartzHolder.Invoke(form) Then
                Sable.Invoke(StringTable.GetString(808693))
            Else
                form.AppendNote(StringTable.GetString(808693))
            End If
            ' html is reassigned here. The transformed text, not the caller's original, is what
            ' gets parsed and what the no-rows, unknown-label and Catch paths later pass on.
            html = DragHandlers.Invoke(html)
            Dim document As HtmlDocument = ImageHost.Invoke()
            ' The document must be loaded before the selection below, which runs against a node
            ' taken from this same document.
            StripHost.InvokeOn(document, html)
            ' rows comes from a node of document picked by SlotHolder146 and a stored selector
            ' string. Each element is treated as one row whose child cells carry label and value
            ' pairs.
            Dim rows As HtmlNodeCollection = NodeSelector.InvokeOn(SlotHolder146.InvokeOn(document), StringTable.GetString(529828))
            ' The result of InstanceHolder87 on rows is folded to 1 or 0 and compared with a
            ' stored integer. When they match, the method stops before reading any row and passes
            ' a stored message and the transformed html to RunGuarded with ErrorHolder.Error.
            If If(InstanceHolder87.InvokeOn(rows) = EmbeddedData.ReadInt32(211544), 1, 0) = EmbeddedData.ReadInt32(211548) Then
                RunGuarded(StringTable.GetString(808754), html, Nothing, ErrorHolder.Error)
                ' Returning here skips both the lookup and the command. The result is whatever
                ' SharedHolder077 makes of html, and nothing has been put into costs yet.
                Return SharedHolder077.Invoke(html)
            End If
            ' rowIndex starts at a stored value and is advanced before the row is examined. The
            ' comparison that picks the Year and Month row therefore tests the already advanced
            ' count, and changing either the start or the step shifts which row supplies them.
            Dim rowIndex As Integer = EmbeddedData.ReadInt32(211552)
            For Each row As HtmlNode In rows
                rowIndex += EmbeddedData.ReadInt32(211556)
                ' cells is used below both for the Year and Month read and for the label loop. The
                ' row that supplies Year and Month is therefore also scanned for labels like any
                ' other row.
                Dim cells As IEnumerable(Of HtmlNode) = GlowEffects.InvokeOn(row, StringTable.GetString(478941))

                ' With a non-zero step, rowIndex equals this stored value on at most one pass, so
                ' Year and Month come from a single row. If no row reaches it, both keep their
                ' starting values, and the lookup below then uses that starting Year.
                If rowIndex = EmbeddedData.ReadInt32(211560) Then
                    ' Year is read from one child of one cell, each chosen by a stored position.
                    ' ElementAtOrDefault yields Nothing instead of throwing when a position is
                    ' past the end. Two stored substrings are removed before InstanceHolder402
                    ' converts the text, so the conversion only sees what remains.
                    costs.Year = InstanceHolder402.Invoke(TypeHolder78.InvokeOn(TypeHolder78.InvokeOn(SharedInstanceHolder069.InvokeOn(GlowEffects.InvokeOn(cells.ElementAtOrDefault(EmbeddedData.ReadInt32(211564)), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(211568))), StringTable.GetString(808777), ""), StringTable.GetString(808834), ""))
                    ' Month follows the same path from its own stored cell and child positions,
                    ' but only one stored substring is removed before conversion.
                    costs.Month = InstanceHolder402.Invoke(TypeHolder78.InvokeOn(SharedInstanceHolder069.InvokeOn(GlowEffects.InvokeOn(cells.ElementAtOrDefault(EmbeddedData.ReadInt32(211572)), StringTable.GetString(478946)).ElementAtOrDefault(EmbeddedData.ReadInt32(211576))), StringTable.GetString(808875), ""))
                    ' When the caller's code converts to the stored number, the scraped Month
                    ' replaces it as text. The possibly replaced code is what the lookup query
                    ' below receives.
                    If SharedHolder872.Invoke(code) = EmbeddedData.ReadDouble(211580) Then
                        code = InstanceHolder02.Invoke(costs.Month)
                    End If
                End If

                ' Every cell of every row is scanned. A label found in several cells overwrites
                ' its field each time, so the last such cell in document order decides the value.
                For Each cell As HtmlNode In cells
                    ' parts are the children of the cell, selected by the same stored name used
                    ' for the Year and Month read.
                    Dim parts As IEnumerable(Of HtmlNode) = GlowEffects.InvokeOn(cell, StringTable.GetString(478946))
                    Dim label As String = ""
                    Dim value As String = ""
                    ' The case is the number of parts minus a stored offset, and each listed case
                    ' takes label and value from its own pair of stored positions. Any other
                    ' result, 1 included, leaves both strings empty, and the empty label then runs
                    ' through the whole chain below.
                    Select Case parts.Count() - EmbeddedData.ReadInt32(211588)
                        Case 0
                            label = TypeHolder106.InvokeOn(SharedInstanceHolder069.InvokeOn(parts.ElementAtOrDefault(EmbeddedData.ReadInt32(211592))))
                            value = TypeHolder106.InvokeOn(SharedInstanceHolder069.InvokeOn(parts.ElementAtOrDefault(EmbeddedData.ReadInt32(211596))))
                        Case 2
                            label = TypeHolder106.InvokeOn(SharedInstanceHolder069.InvokeOn(parts.ElementAtOrDefault(EmbeddedData.ReadInt32(211600))))
                            value = TypeHolder106.InvokeOn(SharedInstanceHolder069.InvokeOn(parts.ElementAtOrDefault(EmbeddedData.ReadInt32(211604))))
                        Case 3
                            label = TypeHolder106.InvokeOn(SharedInstanceHolder069.InvokeOn(parts.ElementAtOrDefault(EmbeddedData.ReadInt32(211608))))
                            value = TypeHolder106.InvokeOn(SharedInstanceHolder069.InvokeOn(parts.ElementAtOrDefault(EmbeddedData.ReadInt32(211612))))
                        Case 4
                            label = TypeHolder106.InvokeOn(SharedInstanceHolder069.InvokeOn(parts.ElementAtOrDefault(EmbeddedData.ReadInt32(211616))))
                            value = TypeHolder106.InvokeOn(SharedInstanceHolder069.InvokeOn(parts.ElementAtOrDefault(EmbeddedData.ReadInt32(211620))))
                        Case 5
                            label = TypeHolder106.InvokeOn(SharedInstanceHolder069.InvokeOn(parts.ElementAtOrDefault(EmbeddedData.ReadInt32(211624))))
                            value = TypeHolder106.InvokeOn(SharedInstanceHolder069.InvokeOn(parts.ElementAtOrDefault(EmbeddedData.ReadInt32(211628))))
                    End Select

                    ' The ElseIf chain stops at the first stored name for which SharedHolder048
                    ' returns the stored result. Several arms have empty bodies: a label matching
                    ' one of them sets nothing, yet it still ends the chain and never reaches the
                    ' final Else. Text fields pass value through SharedHolder151 and then drop a
                    ' stored substring. Numeric fields drop a different stored substring from the
                    ' raw value and convert it with SharedHolder58.
                    If SharedHolder048.Invoke(label, StringTable.GetString(60684), EmbeddedData.ReadInt32(211632) <> 0) = EmbeddedData.ReadInt32(211636) Then
                        ' Description, Note, Code and Remark share this text path, so a change to
                        ' the removed substring here must be repeated in each of those arms.
                        costs.Description = TypeHolder78.InvokeOn(SharedHolder151.InvokeOn(value), StringTable.GetString(35428), "")
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(16783), EmbeddedData.ReadInt32(211640) <> 0) = EmbeddedData.ReadInt32(211644) Then
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(323496), EmbeddedData.ReadInt32(211648) <> 0) = EmbeddedData.ReadInt32(211652) Then
                        costs.Note = TypeHolder78.InvokeOn(SharedHolder151.InvokeOn(value), StringTable.GetString(35428), "")
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(323589), EmbeddedData.ReadInt32(211656) <> 0) = EmbeddedData.ReadInt32(211660) Then
                        ' costs.Code is the scraped code. It feeds the third command parameter,
                        ' while the caller's code argument feeds only the lookup query.
                        costs.Code = TypeHolder78.InvokeOn(SharedHolder151.InvokeOn(value), StringTable.GetString(35428), "")
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(323633), EmbeddedData.ReadInt32(211664) <> 0) = EmbeddedData.ReadInt32(211668) Then
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(323689), EmbeddedData.ReadInt32(211672) <> 0) = EmbeddedData.ReadInt32(211676) Then
                        Dim trimmed As String = SharedHolder151.InvokeOn(value)
                        ' The separator array has a stored size, with a stored character placed at
                        ' a stored index. Only the piece at a stored index of the split result is
                        ' converted. Any exception from the split, the indexing or the conversion
                        ' leaves both loops and lands in the Catch, so one bad quantity ends the
                        ' whole scrape.
                        Dim separators As Char() = CharArrayFactory.CreateChars(EmbeddedData.ReadInt32(211680))
                        separators(EmbeddedData.ReadInt32(211684)) = ChrW(EmbeddedData.ReadInt32(211688))
                        costs.Quantity = SharedHolder58.Invoke(InstanceHolder773.InvokeOn(trimmed, separators)(EmbeddedData.ReadInt32(211692)))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(323805), EmbeddedData.ReadInt32(211696) <> 0) = EmbeddedData.ReadInt32(211700) Then
                        costs.Remark = TypeHolder78.InvokeOn(SharedHolder151.InvokeOn(value), StringTable.GetString(35428), "")
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(808896), EmbeddedData.ReadInt32(211704) <> 0) = EmbeddedData.ReadInt32(211708) Then
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(324010), EmbeddedData.ReadInt32(211712) <> 0) = EmbeddedData.ReadInt32(211716) Then
                        ' From here on the numeric arms all strip the same stored substring and
                        ' convert with SharedHolder58; only the target property differs. A failed
                        ' conversion throws into the Catch and discards everything scraped so far.
                        costs.Cost = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(324182), EmbeddedData.ReadInt32(211720) <> 0) = EmbeddedData.ReadInt32(211724) Then
                        costs.Tax = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(324294), EmbeddedData.ReadInt32(211728) <> 0) = EmbeddedData.ReadInt32(211732) Then
                        costs.Subtotal = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(324354), EmbeddedData.ReadInt32(211736) <> 0) = EmbeddedData.ReadInt32(211740) Then
                        costs.Discount = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(324631), EmbeddedData.ReadInt32(211744) <> 0) = EmbeddedData.ReadInt32(211748) Then
                        costs.Deposit = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(324761), EmbeddedData.ReadInt32(211752) <> 0) = EmbeddedData.ReadInt32(211756) Then
                        costs.Balance = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(324905), EmbeddedData.ReadInt32(211760) <> 0) = EmbeddedData.ReadInt32(211764) Then
                        costs.Total = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(808959), EmbeddedData.ReadInt32(211768) <> 0) = EmbeddedData.ReadInt32(211772) Then
                        ' Paid can also be set by the looser test in the final Else, so whichever
                        ' qualifying cell comes last decides its value.
                        costs.Paid = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(325272), EmbeddedData.ReadInt32(211776) <> 0) = EmbeddedData.ReadInt32(211780) Then
                        costs.Unpaid = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(325372), EmbeddedData.ReadInt32(211784) <> 0) = EmbeddedData.ReadInt32(211788) Then
                        costs.Adjustment = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(325538), EmbeddedData.ReadInt32(211792) <> 0) = EmbeddedData.ReadInt32(211796) Then
                        costs.Penalty = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(325668), EmbeddedData.ReadInt32(211800) <> 0) = EmbeddedData.ReadInt32(211804) Then
                        costs.Fee = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(325776), EmbeddedData.ReadInt32(211808) <> 0) = EmbeddedData.ReadInt32(211812) Then
                        costs.Surcharge = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(83437), EmbeddedData.ReadInt32(211816) <> 0) = EmbeddedData.ReadInt32(211820) Then
                        costs.Refund = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(326026), EmbeddedData.ReadInt32(211824) <> 0) = EmbeddedData.ReadInt32(211828) Then
                        costs.Insurance = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(326385), EmbeddedData.ReadInt32(211832) <> 0) = EmbeddedData.ReadInt32(211836) Then
                        costs.Levy = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(809091), EmbeddedData.ReadInt32(211840) <> 0) = EmbeddedData.ReadInt32(211844) Then
                        costs.Bonus = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(327189), EmbeddedData.ReadInt32(211848) <> 0) = EmbeddedData.ReadInt32(211852) Then
                        costs.Reserve = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(327455), EmbeddedData.ReadInt32(211856) <> 0) = EmbeddedData.ReadInt32(211860) Then
                        costs.Allowance = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(327551), EmbeddedData.ReadInt32(211864) <> 0) = EmbeddedData.ReadInt32(211868) Then
                        costs.Withholding = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(83929), EmbeddedData.ReadInt32(211872) <> 0) = EmbeddedData.ReadInt32(211876) Then
                        costs.Margin = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(809192), EmbeddedData.ReadInt32(211880) <> 0) = EmbeddedData.ReadInt32(211884) Then
                        costs.Premium = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(328214), EmbeddedData.ReadInt32(211888) <> 0) = EmbeddedData.ReadInt32(211892) Then
                        costs.Credit = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(328661), EmbeddedData.ReadInt32(211896) <> 0) = EmbeddedData.ReadInt32(211900) Then
                        costs.Debit = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    ElseIf SharedHolder048.Invoke(label, StringTable.GetString(329145), EmbeddedData.ReadInt32(211904) <> 0) = EmbeddedData.ReadInt32(211908) Then
                        costs.Net = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                    Else
                        ' matched sorts the labels that hit no named arm. The empty-name test and
                        ' one stored name give one stored value. A label for which the second test
                        ' returns something other than the stored result gives another. Everything
                        ' else gives the first value again.
                        Dim matched As Integer
                        ' The first test passes an empty string as the name to compare with, which
                        ' is the label an unlisted parts count produces.
                        If SharedHolder048.Invoke(label, "", EmbeddedData.ReadInt32(211912) <> 0) = EmbeddedData.ReadInt32(211916) OrElse SharedHolder048.Invoke(label, StringTable.GetString(328821), EmbeddedData.ReadInt32(211920) <> 0) = EmbeddedData.ReadInt32(211924) Then
                            matched = EmbeddedData.ReadInt32(211940)
                        ElseIf SharedHolder048.Invoke(label, StringTable.GetString(328987), EmbeddedData.ReadInt32(211928) <> 0) <> EmbeddedData.ReadInt32(211932) Then
                            matched = EmbeddedData.ReadInt32(211936)
                        Else
                            matched = EmbeddedData.ReadInt32(211940)
                        End If
                        ' Only the low byte of matched is tested. When it is non-zero the label is
                        ' dropped without any action. Otherwise two looser tests follow through
                        ' SlotHolder011 with a stored CompareMethod.
                        If (matched And &HFF) <> 0 Then
                        ElseIf SlotHolder011.Invoke(label, StringTable.GetString(809442), CType(EmbeddedData.ReadInt32(211944), CompareMethod)) Then
                            ' Ratio alone also passes its converted number through ValueHolder.
                            costs.Ratio = ValueHolder.Invoke(SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), "")))
                        ElseIf SlotHolder011.Invoke(label, StringTable.GetString(809529), CType(EmbeddedData.ReadInt32(211948), CompareMethod)) Then
                            costs.Paid = SharedHolder58.Invoke(TypeHolder78.InvokeOn(value, StringTable.GetString(48356), ""))
                        Else
                            ' A label that passes none of the tests is sent to RunGuarded,
                            ' appended to a stored message, together with the transformed html at
                            ' ErrorHolder.Error. The loop then carries on with the next cell.
                            RunGuarded(NickelHolder.Invoke(StringTable.GetString(809656), label), html, Nothing, ErrorHolder.Error)
                        End If
                    End If
                Next
            Next

            ' The lookup text is assembled from stored literals interleaved with code, key and
            ' Year as text, and Cobalt combines the pieces. If no row supplied Year, its starting
            ' value is what goes in.
            Dim args As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(211960))
            args(EmbeddedData.ReadInt32(211964)) = StringTable.GetString(809727)
            args(EmbeddedData.ReadInt32(211968)) = code
            args(EmbeddedData.ReadInt32(211972)) = StringTable.GetString(486008)
            args(EmbeddedData.ReadInt32(211976)) = key
            args(EmbeddedData.ReadInt32(211980)) = StringTable.GetString(809852)
            args(EmbeddedData.ReadInt32(211984)) = InstanceHolder02.Invoke(costs.Year)
            ' QueryTable receives the combined text with a stored command kind and a stored
            ' integer. The returned table is also the source of the column values spliced into the
            ' first two parameters.
            Dim table As DataTable = AppStartup.QueryTable(Cobalt.Invoke(args), CType(EmbeddedData.ReadInt32(211988), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(211992))
            ' When the check on the table does not give the stored value, control leaves the Try
            ' without running the command, and the method ends with False.
            If PhotoHolder117.InvokeOn(SharedInstanceHolder062.InvokeOn(table)) = EmbeddedData.ReadInt32(211996) Then
                ' parameters gets three entries at stored indexes: the amounts statement and a
                ' fixed stored text, each joined with a table column value, and a third built from
                ' the scraped Code, Month and Note.
                Dim parameters As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(212000))

                ' The statement is one string built by alternating a stored fragment, an amount
                ' and a stored separator for each field, in a fixed order from Cost to Net.
                ' SharedHolder072 turns each amount into text, and then one stored substring is
                ' replaced by another. That replacement string is the same one stripped from
                ' scraped amounts before conversion. A new field needs its fragment, amount and
                ' separator added in this same rhythm.
                Dim statement As String = NickelHolder.Invoke(StringTable.GetString(809877), TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Cost), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809953))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Tax), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809970))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Subtotal), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809987))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Discount), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810004))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Deposit), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810021))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Balance), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810038))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Total), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810067))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Paid), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810096))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Unpaid), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810121))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Penalty), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810156))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Fee), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810183))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Surcharge), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810212))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Refund), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810243))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Insurance), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810278))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Levy), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810311))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Bonus), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810344))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Reserve), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810379))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Allowance), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810400))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Withholding), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810425))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Margin), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810442))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Premium), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810481))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Credit), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810518))
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Debit), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(809948))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810559))
                ' Net is the last amount, so a different stored fragment follows it instead of the
                ' usual separator, and then one more stored tail closes the statement.
                statement = NickelHolder.Invoke(statement, TypeHolder78.InvokeOn(SharedHolder072.Invoke(costs.Net), StringTable.GetString(36914), StringTable.GetString(48356)))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(96991))
                statement = NickelHolder.Invoke(statement, StringTable.GetString(810592))
                ' The finished statement is joined by InstanceHolder162 with a value read at a
                ' stored column of what SharedInstanceHolder062 returns for the table. That value
                ' is formatted by SingletonHolder32 with a stored string, and DefaultHolder55
                ' wraps the result before it lands in its stored slot.
                parameters(EmbeddedData.ReadInt32(212004)) = DefaultHolder55.Invoke(InstanceHolder162.Invoke(statement, SingletonHolder32.InvokeOn(ColumnAccessor.InvokeOn(SharedInstanceHolder062.InvokeOn(table), EmbeddedData.ReadInt32(212008)), StringTable.GetString(20649))))
                ' The second parameter follows the same column path with a different stored
                ' column, using a fixed stored text in place of the statement.
                parameters(EmbeddedData.ReadInt32(212012)) = DefaultHolder55.Invoke(InstanceHolder162.Invoke(StringTable.GetString(810671), SingletonHolder32.InvokeOn(ColumnAccessor.InvokeOn(SharedInstanceHolder062.InvokeOn(table), EmbeddedData.ReadInt32(212016)), StringTable.GetString(20649))))

                Dim noteIndex As Integer = EmbeddedData.ReadInt32(212020)
                ' args is reused as a new array. Stored literals alternate with the scraped Code
                ' passed through FieldReader with two stored integers, the Month as text, and the
                ' scraped Note.
                args = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(212024))
                args(EmbeddedData.ReadInt32(212028)) = StringTable.GetString(810792)
                args(EmbeddedData.ReadInt32(212032)) = FieldReader.Invoke(costs.Code, EmbeddedData.ReadInt32(212036), EmbeddedData.ReadInt32(212040))
                args(EmbeddedData.ReadInt32(212044)) = StringTable.GetString(107896)
                args(EmbeddedData.ReadInt32(212048)) = InstanceHolder02.Invoke(costs.Month)
                args(EmbeddedData.ReadInt32(212052)) = StringTable.GetString(810871)
                args(EmbeddedData.ReadInt32(212056)) = costs.Note
                args(EmbeddedData.ReadInt32(212060)) = StringTable.GetString(18070)
                parameters(noteIndex) = Cobalt.Invoke(args)

                ' ExecuteCommand runs one stored command with the three parameters. The returned
                ' count is compared with a stored threshold to choose between two stored Boolean
                ' results.
                Dim affected As Integer = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(212064), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(212068), "", Nothing, StringTable.GetString(696144), parameters)
                If affected < EmbeddedData.ReadInt32(212072) Then
                    Return EmbeddedData.ReadInt32(212076) <> 0
                End If
                Return EmbeddedData.ReadInt32(212080) <> 0
            End If
        Catch ex As Exception
            ' form receives the stored message plus the exception text only when the QuartzHolder
            ' check equals a stored value. AccessFlags.RunGuarded is called in either case, with
            ' the transformed html and key combined by SharedHolder432 and with District and
            ' Detail from ExportContext.AuthCredentials.
            If If(QuartzHolder.Invoke(form), 1, 0) = EmbeddedData.ReadInt32(212084) Then
                form.AppendNote(NickelHolder.Invoke(StringTable.GetString(810964), InstanceHolder403.InvokeOn(ex)))
            End If
            AccessFlags.RunGuarded(StringTable.GetString(811043), SharedHolder432.Invoke(StringTable.GetString(811084), html, StringTable.GetString(486008), key), ExportContext.AuthCredentials.District, ExportContext.AuthCredentials.Detail, Nothing, ex)
            ' Any exception in the Try, whether from parsing, conversion, indexing, the lookup or
            ' the command, ends here with one stored Boolean. The caller therefore cannot tell
            ' from the return value which step failed.
            Return EmbeddedData.ReadInt32(212088) <> 0
        End Try
        ' Reached only when the table check fails. The early return, both command outcomes and the
        ' Catch each return before this point.
        Return False
    End Function

End Class
