Partial Public NotInheritable Class PageScraper
	Public Shared Function ExtractText(form As ImportForm2, html As String) As String
		Dim expectedCount As Integer
		Dim markerStart As Integer
		Dim markerEnd As Integer
		Dim document As HtmlAgilityPack.HtmlDocument
		Dim addedActions As List(Of ActionItem)
		Dim rows As IEnumerable(Of HtmlAgilityPack.HtmlNode)
		Dim tables As HtmlAgilityPack.HtmlNodeCollection
		Dim rowIndex As Integer
		Dim elementAction As ActionItem
		Try
			' With no form to write to, the message goes to Sable instead.
			If QuartzHolder.IsMissing(form) Then
				Sable.Write(StringTable.GetString(795327))
			Else
				form.AppendNote(StringTable.GetString(795327))
			End If
			addedActions = TypeHolder88.NewActionList()
			html = DragHandlers.Prepare(html)
			document = ImageHost.NewDocument()
			StripHost.LoadHtml(document, html)
			tables = NodeSelector.SelectNodes(SlotHolder146.GetDocumentNode(document), StringTable.GetString(794027))
			' Returns early when the table-selection count meets this check. The step and status
			' control are then left as they were.
			If (If(InstanceHolder87.GetCount(tables) = EmbeddedData.ReadInt32(207724), 1, 0)) = EmbeddedData.ReadInt32(207728) Then
				Return html
			End If
			markerStart = TypeHolder69.IndexOf(SharedHolder151.GetText(html), StringTable.GetString(784783))
			markerEnd = SharedHolder025.IndexOfFrom(SharedHolder151.GetText(html), StringTable.GetString(784818), markerStart)
			' The expected row total is the text between the two markers. The second marker is
			' searched from the first marker's position, and the first marker is removed before
			' conversion. If conversion throws, the catch block handles it and no rows are read.
			expectedCount = InstanceHolder402.ToInteger(TypeHolder78.Replace(StringSlicer.Substring(SharedHolder151.GetText(html), markerStart, markerEnd - markerStart), StringTable.GetString(784783), ""))
			rows = ProtectedHolder83.Filter(tables, StringTable.GetString(478941))
			For rowIndex = EmbeddedData.ReadInt32(207732) To System.Linq.Enumerable.Count(rows) - EmbeddedData.ReadInt32(207736) Step EmbeddedData.ReadInt32(207832)
				elementAction = New ActionItem
				elementAction.Attempts = InstanceHolder402.ToInteger(TypeHolder78.Replace(SharedHolder151.GetText(SharedHolder078.GetNodeText(rows(rowIndex))), StringTable.GetString(794106), ""))
				' Each cell is taken by position from the row's element list. A row with fewer
				' cells throws, which ends the whole read through the catch block.
				If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(rows(rowIndex), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207740))), "", EmbeddedData.ReadInt32(207744) <> 0) = EmbeddedData.ReadInt32(207748), 1, 0)) = EmbeddedData.ReadInt32(207752) Then
					elementAction.Code = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(rows(rowIndex), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207756)))), StringTable.GetString(35428), "")
				End If
				If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(rows(rowIndex), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207760))), "", EmbeddedData.ReadInt32(207764) <> 0) = EmbeddedData.ReadInt32(207768), 1, 0)) = EmbeddedData.ReadInt32(207772) Then
					elementAction.Description = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(rows(rowIndex), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207776)))), StringTable.GetString(35428), "")
				End If
				If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(rows(rowIndex), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207780))), "", EmbeddedData.ReadInt32(207784) <> 0) = EmbeddedData.ReadInt32(207788), 1, 0)) = EmbeddedData.ReadInt32(207792) Then
					elementAction.Owner = TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(rows(rowIndex), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207796))))
				End If
				If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(rows(rowIndex), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207800))), "", EmbeddedData.ReadInt32(207804) <> 0) = EmbeddedData.ReadInt32(207808), 1, 0)) = EmbeddedData.ReadInt32(207812) Then
					elementAction.Comment = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(rows(rowIndex), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207816)))), StringTable.GetString(35428), "")
				End If
				' Only rows whose Attempts exceed form._recordCount are added. The first row that
				' fails this stops the walk, so later rows are never read.
				If form._recordCount < elementAction.Attempts Then
					EntryListAppender.Add(form.PendingActions, elementAction)
					' form.PendingActions keeps rows beyond this call, while addedActions counts only rows
					' added here. The checks below depend on both counts.
					EntryListAppender.Add(addedActions, elementAction)
				Else
					form.Step = EmbeddedData.ReadInt32(207820)
					ProtectedInstanceHolder037.SetValue(form.StatusControl, EmbeddedData.ReadInt32(207824))
					PhotoHolder127.SetEnabled(form.StatusControl, EmbeddedData.ReadInt32(207828) <> 0)
					PrinterQueues.Start(form.StatusControl)
					Return html
				End If
				ProtectedInstanceHolder032.GetOuterHtml(rows(rowIndex))
			Next
			' Compares every pending row, not just this call's rows, against the total read from
			' the page.
			If TypeHolder113.Count(form.PendingActions) = expectedCount Then
				form.Step = EmbeddedData.ReadInt32(207836)
				ProtectedInstanceHolder037.SetValue(form.StatusControl, EmbeddedData.ReadInt32(207840))
				PhotoHolder127.SetEnabled(form.StatusControl, EmbeddedData.ReadInt32(207844) <> 0)
				PrinterQueues.Start(form.StatusControl)
			Else
				If TypeHolder113.Count(addedActions) = EmbeddedData.ReadInt32(207848) Then
					form.Step = EmbeddedData.ReadInt32(207852)
					ProtectedInstanceHolder037.SetValue(form.StatusControl, EmbeddedData.ReadInt32(207856))
					PhotoHolder127.SetEnabled(form.StatusControl, EmbeddedData.ReadInt32(207860) <> 0)
					PrinterQueues.Start(form.StatusControl)
				Else
					form.Step = EmbeddedData.ReadInt32(207864)
					ProtectedInstanceHolder037.SetValue(form.StatusControl, EmbeddedData.ReadInt32(207868))
					PhotoHolder127.SetEnabled(form.StatusControl, EmbeddedData.ReadInt32(207872) <> 0)
					PrinterQueues.Start(form.StatusControl)
				End If
			End If
			Return html
		Catch ex As Exception
			If (If(QuartzHolder.IsMissing(form), 1, 0)) = EmbeddedData.ReadInt32(207876) Then form.AppendNote(NickelHolder.Concat(StringTable.GetString(795414), InstanceHolder403.GetMessage(ex)))
			Return html
		End Try
	End Function
End Class
