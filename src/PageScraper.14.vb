Partial Public NotInheritable Class PageScraper
	Public Shared Function ExtractText(e As ImportForm2, o As String) As String
		Dim getChildIndexOfFoo139 As Integer
		Dim fooPos1 As Integer
		Dim fooPos2 As Integer
		Dim fooDocument As HtmlAgilityPack.HtmlDocument
		Dim fooList As List(Of ActionItem)
		Dim fooNodesKapsa As IEnumerable(Of HtmlAgilityPack.HtmlNode)
		Dim elementActionsTable As HtmlAgilityPack.HtmlNodeCollection
		Dim foo1 As Integer
		Dim elementAction As ActionItem
		Try
			' With no form to write to, the message goes to Sable instead.
			If QuartzHolder.IsMissing(e) Then
				Sable.Write(StringTable.GetString(795327))
			Else
				e.AppendNote(StringTable.GetString(795327))
			End If
			fooList = TypeHolder88.NewActionList()
			o = DragHandlers.Prepare(o)
			fooDocument = ImageHost.NewDocument()
			StripHost.LoadHtml(fooDocument, o)
			elementActionsTable = NodeSelector.SelectNodes(SlotHolder146.GetDocumentNode(fooDocument), StringTable.GetString(794027))
			' Returns early when the table-selection count meets this check. The step and status
			' control are then left as they were.
			If (If(InstanceHolder87.GetCount(elementActionsTable) = EmbeddedData.ReadInt32(207724), 1, 0)) = EmbeddedData.ReadInt32(207728) Then
				Return o
			End If
			fooPos1 = TypeHolder69.IndexOf(SharedHolder151.GetText(o), StringTable.GetString(784783))
			fooPos2 = SharedHolder025.IndexOfFrom(SharedHolder151.GetText(o), StringTable.GetString(784818), fooPos1)
			' The expected row total is the text between the two markers. The second marker is
			' searched from the first marker's position, and the first marker is removed before
			' conversion. If conversion throws, the catch block handles it and no rows are read.
			getChildIndexOfFoo139 = InstanceHolder402.ToInteger(TypeHolder78.Replace(StringSlicer.Substring(SharedHolder151.GetText(o), fooPos1, fooPos2 - fooPos1), StringTable.GetString(784783), ""))
			fooNodesKapsa = ProtectedHolder83.Filter(elementActionsTable, StringTable.GetString(478941))
			For foo1 = EmbeddedData.ReadInt32(207732) To System.Linq.Enumerable.Count(fooNodesKapsa) - EmbeddedData.ReadInt32(207736) Step EmbeddedData.ReadInt32(207832)
				elementAction = New ActionItem
				elementAction.Attempts = InstanceHolder402.ToInteger(TypeHolder78.Replace(SharedHolder151.GetText(SharedHolder078.GetNodeText(fooNodesKapsa(foo1))), StringTable.GetString(794106), ""))
				' Each cell is taken by position from the row's element list. A row with fewer
				' cells throws, which ends the whole read through the catch block.
				If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(fooNodesKapsa(foo1), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207740))), "", EmbeddedData.ReadInt32(207744) <> 0) = EmbeddedData.ReadInt32(207748), 1, 0)) = EmbeddedData.ReadInt32(207752) Then
					elementAction.Code = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(fooNodesKapsa(foo1), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207756)))), StringTable.GetString(35428), "")
				End If
				If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(fooNodesKapsa(foo1), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207760))), "", EmbeddedData.ReadInt32(207764) <> 0) = EmbeddedData.ReadInt32(207768), 1, 0)) = EmbeddedData.ReadInt32(207772) Then
					elementAction.Description = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(fooNodesKapsa(foo1), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207776)))), StringTable.GetString(35428), "")
				End If
				If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(fooNodesKapsa(foo1), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207780))), "", EmbeddedData.ReadInt32(207784) <> 0) = EmbeddedData.ReadInt32(207788), 1, 0)) = EmbeddedData.ReadInt32(207792) Then
					elementAction.Owner = TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(fooNodesKapsa(foo1), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207796))))
				End If
				If (If(SharedHolder048.Compare(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(fooNodesKapsa(foo1), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207800))), "", EmbeddedData.ReadInt32(207804) <> 0) = EmbeddedData.ReadInt32(207808), 1, 0)) = EmbeddedData.ReadInt32(207812) Then
					elementAction.Comment = TypeHolder78.Replace(TypeHolder106.Trim(SharedInstanceHolder069.GetInnerText(GlowEffects.Elements(fooNodesKapsa(foo1), StringTable.GetString(478946))(EmbeddedData.ReadInt32(207816)))), StringTable.GetString(35428), "")
				End If
				' Only rows whose Attempts exceed e._recordCount are added. The first row that
				' fails this stops the walk, so later rows are never read.
				If e._recordCount < elementAction.Attempts Then
					EntryListAppender.Add(e.PendingActions, elementAction)
					' e.PendingActions keeps rows beyond this call, while fooList counts only rows
					' added here. The checks below depend on both counts.
					EntryListAppender.Add(fooList, elementAction)
				Else
					e.Step = EmbeddedData.ReadInt32(207820)
					ProtectedInstanceHolder037.SetValue(e.StatusControl, EmbeddedData.ReadInt32(207824))
					PhotoHolder127.SetEnabled(e.StatusControl, EmbeddedData.ReadInt32(207828) <> 0)
					PrinterQueues.Refresh(e.StatusControl)
					Return o
				End If
				ProtectedInstanceHolder032.GetNodeValue(fooNodesKapsa(foo1))
			Next
			' Compares every pending row, not just this call's rows, against the total read from
			' the page.
			If TypeHolder113.Count(e.PendingActions) = getChildIndexOfFoo139 Then
				e.Step = EmbeddedData.ReadInt32(207836)
				ProtectedInstanceHolder037.SetValue(e.StatusControl, EmbeddedData.ReadInt32(207840))
				PhotoHolder127.SetEnabled(e.StatusControl, EmbeddedData.ReadInt32(207844) <> 0)
				PrinterQueues.Refresh(e.StatusControl)
			Else
				If TypeHolder113.Count(fooList) = EmbeddedData.ReadInt32(207848) Then
					e.Step = EmbeddedData.ReadInt32(207852)
					ProtectedInstanceHolder037.SetValue(e.StatusControl, EmbeddedData.ReadInt32(207856))
					PhotoHolder127.SetEnabled(e.StatusControl, EmbeddedData.ReadInt32(207860) <> 0)
					PrinterQueues.Refresh(e.StatusControl)
				Else
					e.Step = EmbeddedData.ReadInt32(207864)
					ProtectedInstanceHolder037.SetValue(e.StatusControl, EmbeddedData.ReadInt32(207868))
					PhotoHolder127.SetEnabled(e.StatusControl, EmbeddedData.ReadInt32(207872) <> 0)
					PrinterQueues.Refresh(e.StatusControl)
				End If
			End If
			Return o
		Catch ex As Exception
			If (If(QuartzHolder.IsMissing(e), 1, 0)) = EmbeddedData.ReadInt32(207876) Then e.AppendNote(NickelHolder.Concat(StringTable.GetString(795414), InstanceHolder403.GetMessage(ex)))
			Return o
		End Try
	End Function
End Class
