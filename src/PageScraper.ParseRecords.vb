' Turns saved page text into a list of ImportRow by loading the text into an HtmlAgilityPack
' document, reading one page-level number, and then walking the selected table rows to fill each
' row's fields from its cells. Control passes three early exits before the loop: a check on the
' raw page, a check on the table selection, and a comparison of the table count. The page-level
' number is computed once and copied into every row. All of the work sits inside one Try, so an
' exception raised by any helper ends the method in the Catch branch.
Imports HtmlAgilityPack

Partial Public NotInheritable Class PageScraper
		''' <summary>
		''' Reads every inspection row from the saved page text and tags each row with the page's form
		''' number. The import screen, form, may be Nothing. Any failure discards rows already read and
		''' returns the shared EntriesHolder111.Entries result.
		''' </summary>
		Public Shared Function ParseRecords(ByVal page As String, Optional ByVal form As ImportForm2 = Nothing) As List(Of ImportRow)
			Try
				' This check runs on the original page text, before it is transformed, and it
				' returns before any note is written.
				If TypeHolder69.Apply(page, StringTable.GetString(789117)) > EmbeddedData.ReadInt32(205532) Then Return EntriesHolder111.Entries

				' The same note text goes to Sable.Invoke on one branch and to the form on the
				' other, so exactly one of the two is always told.
				If QuartzHolder.Invoke(form) Then
					Sable.Invoke(StringTable.GetString(789136))
				Else

					form.AppendNote(StringTable.GetString(789136))
				End If

				' Everything after this line works on the transformed text, so the HTML loaded
				' below is not the original argument.
				page = DragHandlers.Invoke(page)
				Dim rows As List(Of ImportRow) = SlotHolder041.Invoke()
				Dim html As HtmlDocument = ImageHost.Invoke()
				StripHost.Apply(html, page)
				' This number is read once per page, outside the loop, so every row from one call
				' gets the same YibfNumber.
				Dim yibfNumber As Integer = InstanceHolder402.Invoke(TypeHolder78.Apply(SharedInstanceHolder069.Apply(ProtectedHolder23.Apply(NodeSelector.Apply(SlotHolder146.Apply(html), StringTable.GetString(771638)), EmbeddedData.ReadInt32(205536))), StringTable.GetString(789199), ""))
				Dim tables As HtmlNodeCollection = NodeSelector.Apply(SlotHolder146.Apply(html), StringTable.GetString(789250))
				If QuartzHolder.Invoke(tables) Then Return EntriesHolder111.Entries
				' The 0/1 flag for "count equals the stored value" is compared with a second
				' stored value. When they match, the list is returned before any row has been
				' added.
				If If(InstanceHolder87.Apply(tables) = EmbeddedData.ReadInt32(205540), 1, 0) = EmbeddedData.ReadInt32(205544) Then Return rows
				Dim trnodeler As IEnumerable(Of HtmlNode) = ProtectedHolder83.Apply(tables, StringTable.GetString(478941))
				' The start index, the stop bound and the step are all read from EmbeddedData, so
				' the direction of the walk depends on those stored values.
				Dim i As Integer = trnodeler.Count() - EmbeddedData.ReadInt32(205548)
				While i >= EmbeddedData.ReadInt32(205732)
					Dim row As New ImportRow
					' This count is reused below to pick the cell for ParamYDS. For example, a row
					' with 9 cells reads cell 9 minus the stored offset.
					Dim tdcount As Integer = GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946)).Count()
					If If(tdcount = EmbeddedData.ReadInt32(205552), 1, 0) = EmbeddedData.ReadInt32(205556) Then
						' Showing the message does not skip the row, so the loop still fills and
						' adds it.
						MessageBoxHelper.ShowMessage(StringTable.GetString(789339), CType(EmbeddedData.ReadInt32(205560), MsgBoxStyle), SessionSettings.Value)
					End If
					' Each field is guarded the same way. The cell text is compared with "" and
					' the resulting flag is checked against a stored value; when the guard fails,
					' the field keeps its ImportRow default. Each guard re-selects the row's cells
					' rather than reusing a single selection.
					If If(SharedHolder048.Invoke(SharedInstanceHolder069.Apply(GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(205564))), "", EmbeddedData.ReadInt32(205568) <> 0) = EmbeddedData.ReadInt32(205572), 1, 0) = EmbeddedData.ReadInt32(205576) Then
						row.Tarih = Vortex.Invoke(TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(205580)))))
					End If
					If If(SharedHolder048.Invoke(TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(205584)))), "", EmbeddedData.ReadInt32(205588) <> 0) = EmbeddedData.ReadInt32(205592), 1, 0) = EmbeddedData.ReadInt32(205596) Then
						row.No = InstanceHolder402.Invoke(TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(205600)))))
					End If
					If If(SharedHolder048.Invoke(TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(205604)))), "", EmbeddedData.ReadInt32(205608) <> 0) = EmbeddedData.ReadInt32(205612), 1, 0) = EmbeddedData.ReadInt32(205616) Then
						row.Tip = TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(205620))))
					End If
					If If(SharedHolder048.Invoke(TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(205624)))), "", EmbeddedData.ReadInt32(205628) <> 0) = EmbeddedData.ReadInt32(205632), 1, 0) = EmbeddedData.ReadInt32(205636) Then
						row.Ydk = TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(205640))))
					End If
					If If(SharedHolder048.Invoke(TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(205644)))), "", EmbeddedData.ReadInt32(205648) <> 0) = EmbeddedData.ReadInt32(205652), 1, 0) = EmbeddedData.ReadInt32(205656) Then
						row.Durum = TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(205660))))
					End If
					If If(SharedHolder048.Invoke(TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(205664)))), "", EmbeddedData.ReadInt32(205668) <> 0) = EmbeddedData.ReadInt32(205672), 1, 0) = EmbeddedData.ReadInt32(205676) Then
						row.Seviyetalep = SharedHolder1032.Invoke(TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(205680)))))
					End If
					If If(SharedHolder048.Invoke(TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(205684)))), "", EmbeddedData.ReadInt32(205688) <> 0) = EmbeddedData.ReadInt32(205692), 1, 0) = EmbeddedData.ReadInt32(205696) Then
						row.Seviyeonay = SharedHolder1032.Invoke(TypeHolder106.Apply(SharedInstanceHolder069.Apply(GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(205700)))))
					End If
					' This field is always assigned, unlike the guarded fields above, and its cell
					' position is counted from tdcount rather than fixed.
					row.ParamYDS = TextFormatter.Invoke(StringTable.GetString(784385), AccessFlags.Transform(SingletonHolder01.Apply(GlowEffects.Apply(trnodeler(i), StringTable.GetString(478946))(tdcount - EmbeddedData.ReadInt32(205704))), StringTable.GetString(784385), StringTable.GetString(299818), EmbeddedData.ReadInt32(205708), EmbeddedData.ReadInt32(205712) <> 0, StringTable.GetString(789378), EmbeddedData.ReadInt32(205716) <> 0), StringTable.GetString(299818))
					' This clears ParamYDS when the comparison result matches the stored value, so
					' a row can end up with an empty ParamYDS but never an unset one.
					If SharedHolder048.Invoke(row.ParamYDS, StringTable.GetString(789489), EmbeddedData.ReadInt32(205720) <> 0) = EmbeddedData.ReadInt32(205724) Then row.ParamYDS = ""
					row.YibfNumber = yibfNumber
					SharedHolder136.Apply(rows, row)
					i += EmbeddedData.ReadInt32(205728)
				End While
				Return rows
			Catch ex As Exception

				' The note is written only when the flag for form matches the stored value. The
				' exception detail is appended to the note text, and nothing is rethrown.
				If If(QuartzHolder.Invoke(form), 1, 0) = EmbeddedData.ReadInt32(205736) Then
					form.AppendNote(NickelHolder.Invoke(StringTable.GetString(789498), InstanceHolder403.Apply(ex)))
				End If

				Return EntriesHolder111.Entries
			End Try
		End Function
End Class
