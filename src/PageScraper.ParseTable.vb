' Turns an HTML string into a list of Listing objects, one per visited table row. ParseTable first
' screens the raw input, then loads it into a document object. From that document it reads one
' month value and a row collection from a selected table. Each row's cells fill optional Listing
' fields, and every Listing gets the same month. Any exception yields the shared EmptyResults
' value instead of a partial list.
Imports DevExpress.XtraEditors
Imports DravaTra_Helper
Imports HtmlAgilityPack

Partial Public NotInheritable Class PageScraper

    ''' <summary>
    ''' Returns lst, possibly empty, when the table check passes, and EmptyResults.Value when the
    ''' opening screen trips or any step throws.
    ''' </summary>
    Public Shared Function ParseTable(html As String) As List(Of Listing)
        Try
            ' Parsing is skipped entirely when TypeHolder69's result for the input and a looked-up
            ' string exceeds the embedded limit.
            If TypeHolder69.Invoke(html, StringTable.GetString(789117)) > EmbeddedData.ReadInt32(206432) Then
                Return EmptyResults.Value
            End If

            Sable.Run(StringTable.GetString(791285))
            html = DragHandlers.Run(html)
            ' lst is created before the table check, so a failed check still returns this new
            ' empty list rather than EmptyResults.Value.
            Dim lst = SharedHolder1372.Run()
            Dim doc = ImageHost.Run()
            StripHost.Invoke(doc, html)
            ' month is computed once from the whole document, not per row, so every Listing built
            ' below carries the same value.
            Dim month = InstanceHolder402.Run(VioletHolder.Invoke(AttributeReader.Invoke(PoplarHolder.Invoke(ProtectedHolder71.Invoke(doc, StringTable.GetString(463225))), StringTable.GetString(773813))))
            Dim t = NodeSelector.Invoke(SlotHolder146.Invoke(doc), StringTable.GetString(771806))
            ' The If(...,1,0) turns the comparison into 1 or 0 before it is tested against another
            ' embedded number; when that test holds, lst comes back with no rows.
            If (If(InstanceHolder87.Invoke(t) = EmbeddedData.ReadInt32(206436), 1, 0)) = EmbeddedData.ReadInt32(206440) Then
                Return lst
            End If

            Dim tr_ds = GlowEffects.Invoke(ProtectedHolder23.Invoke(t, EmbeddedData.ReadInt32(206444)), StringTable.GetString(478941))
            ' i starts at the row count minus an embedded offset, moves by another embedded amount
            ' at the end of each pass and stops once below a third, so which rows are visited and
            ' in what order rests on those three values.
            Dim i = tr_ds.Count - EmbeddedData.ReadInt32(206448)
            While i >= EmbeddedData.ReadInt32(206596)
                Dim obj As New Listing()
                ' Each field below is assigned only when its cell passes the test; otherwise it
                ' keeps whatever value a new Listing has.
                If (If(SharedHolder048.Run(SharedInstanceHolder069.Invoke(GlowEffects.Invoke(tr_ds(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(206452))), "", EmbeddedData.ReadInt32(206456) <> 0) = EmbeddedData.ReadInt32(206460), 1, 0)) = EmbeddedData.ReadInt32(206464) Then
                    obj.DueDate = Vortex.Run(TypeHolder106.Invoke(SharedInstanceHolder069.Invoke(GlowEffects.Invoke(tr_ds(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(206468)))))
                End If

                If (If(SharedHolder048.Run(TypeHolder106.Invoke(SharedInstanceHolder069.Invoke(GlowEffects.Invoke(tr_ds(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(206472)))), "", EmbeddedData.ReadInt32(206476) <> 0) = EmbeddedData.ReadInt32(206480), 1, 0)) = EmbeddedData.ReadInt32(206484) Then
                    obj.Duration = InstanceHolder402.Run(TypeHolder106.Invoke(SharedInstanceHolder069.Invoke(GlowEffects.Invoke(tr_ds(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(206488)))))
                End If

                If (If(SharedHolder048.Run(TypeHolder106.Invoke(SharedInstanceHolder069.Invoke(GlowEffects.Invoke(tr_ds(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(206492)))), "", EmbeddedData.ReadInt32(206496) <> 0) = EmbeddedData.ReadInt32(206500), 1, 0)) = EmbeddedData.ReadInt32(206504) Then
                    obj.Sequence = InstanceHolder402.Run(TypeHolder106.Invoke(SharedInstanceHolder069.Invoke(GlowEffects.Invoke(tr_ds(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(206508)))))
                End If

                If (If(SharedHolder048.Run(TypeHolder106.Invoke(SharedInstanceHolder069.Invoke(GlowEffects.Invoke(tr_ds(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(206512)))), "", EmbeddedData.ReadInt32(206516) <> 0) = EmbeddedData.ReadInt32(206520), 1, 0)) = EmbeddedData.ReadInt32(206524) Then
                    obj.Phase = InstanceHolder402.Run(TypeHolder106.Invoke(SharedInstanceHolder069.Invoke(GlowEffects.Invoke(tr_ds(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(206528)))))
                End If

                If (If(SharedHolder048.Run(TypeHolder106.Invoke(SharedInstanceHolder069.Invoke(GlowEffects.Invoke(tr_ds(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(206532)))), "", EmbeddedData.ReadInt32(206536) <> 0) = EmbeddedData.ReadInt32(206540), 1, 0)) = EmbeddedData.ReadInt32(206544) Then
                    obj.Order = InstanceHolder402.Run(TypeHolder106.Invoke(SharedInstanceHolder069.Invoke(GlowEffects.Invoke(tr_ds(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(206548)))))
                End If

                If (If(SharedHolder048.Run(TypeHolder106.Invoke(SharedInstanceHolder069.Invoke(GlowEffects.Invoke(tr_ds(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(206552)))), "", EmbeddedData.ReadInt32(206556) <> 0) = EmbeddedData.ReadInt32(206560), 1, 0)) = EmbeddedData.ReadInt32(206564) Then
                    obj.Task = TypeHolder106.Invoke(SharedInstanceHolder069.Invoke(GlowEffects.Invoke(tr_ds(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(206568))))
                End If

                ' day_v is TypeHolder69's result for this cell's text and a looked-up string;
                ' Status is built from the cell only when it exceeds the embedded threshold.
                Dim day_v = TypeHolder69.Invoke(TypeHolder106.Invoke(SingletonHolder01.Invoke(GlowEffects.Invoke(tr_ds(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(206572)))), StringTable.GetString(791370))
                If day_v > EmbeddedData.ReadInt32(206576) Then
                    Dim s = AccessFlags.Apply(TypeHolder106.Invoke(SingletonHolder01.Invoke(GlowEffects.Invoke(tr_ds(i), StringTable.GetString(478946))(EmbeddedData.ReadInt32(206580)))), StringTable.GetString(784385), StringTable.GetString(299818), day_v, EmbeddedData.ReadInt32(206584) <> 0, StringTable.GetString(791411), EmbeddedData.ReadInt32(206588) <> 0)
                    obj.Status = TextFormatter.Run(StringTable.GetString(784385), s, StringTable.GetString(299818))
                Else
                    ' Rows failing the day_v test get an explicit empty Status rather than the
                    ' Listing default.
                    obj.Status = ""
                End If

                obj.Month = month
                ' Listings are appended in the order the loop visits rows.
                RowCollection.Invoke(lst, obj)
                i = i + EmbeddedData.ReadInt32(206592)
            End While

            Return lst
        Catch ex As Exception
            Return EmptyResults.Value
        End Try
    End Function

End Class
