' Holds ValidateRecord, which looks up one record by its numeric key and turns text found in the
' result into a user message. It runs a query built from the key and writes a note either through
' Sable or to the form. When a value derived from the result equals a stored integer, it tests
' that text against a fixed sequence of resource strings and returns the message paired with the
' first test that holds. When no test holds, it runs a command built from the result and returns
' the same message used when that first comparison fails. A failure inside the checks is reported
' through the form, a second command, a balloon tip and a tray notification, and the method then
' returns Nothing.
Partial Public NotInheritable Class PageScraper

    ''' <summary>
    ''' This returns a user message for the record numbered cariEFKOD. form is optional
    ''' and is written to only in the branches guarded by QuartzHolder.
    ''' </summary>
    Public Shared Function ValidateRecord(ByVal cariEFKOD As Long, Optional ByVal form As ImportForm2 = Nothing) As String
        ' The outer handler covers what the inner one does not: the query below runs outside the
        ' inner Try, so a failing query, or an exception raised inside the inner Catch block, ends
        ' up here.
        Try
            Dim dt As DataTable
            ' Every assignment to uyariMesaj is followed at once by a Return or by the end of the
            ' Try, so on the Catch path it is never set and the method returns Nothing.
            Dim uyariMesaj As String
            ' The query text comes from NickelHolder, given a resource string and the key
            ' formatted by IdFormatter, and the connection kind is a stored integer cast to
            ' CommandKind.DbConnection. dt is assigned before the inner Try, so the Catch block
            ' below can still read from it.
            dt = AppStartup.QueryTable(NickelHolder.Invoke(ResourceStrings2.GetString2(811095), IdFormatter.Invoke(cariEFKOD)), CType(EmbeddedData.ReadInt32(212172), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(212176))
            Dim durum As String
            Dim kontrol1 As Boolean
            Dim kontrol As Boolean
            ' Everything from the note onward sits inside this Try, so a failure in the note, in
            ' reading durum, in any check or in the command goes to the reporting Catch below
            ' instead of reaching the caller.
            Try
                ' The note goes to Sable when this is true. AppendNote on the form runs only on
                ' the Else branch, so that is the only place in this block where form
                ' is used.
                kontrol1 = QuartzHolder.Invoke(form)
                If kontrol1 Then
                    Sable.Invoke(NickelHolder.Invoke(ResourceStrings2.GetString2(811212), IdFormatter.Invoke(cariEFKOD)))
                Else
                    form.AppendNote(NickelHolder.Invoke(ResourceStrings2.GetString2(811212), IdFormatter.Invoke(cariEFKOD)))
                End If

                ' The checks run only when this derived value equals the stored integer. Any other
                ' value skips them all and drops to the default message after the If.
                kontrol1 = PhotoHolder117.Apply(SharedInstanceHolder062.Apply(dt)) = EmbeddedData.ReadInt32(212180)
                If kontrol1 Then
                    ' durum is the text that every check below inspects. It is read once through
                    ' the accessor chain, using two stored positions, and then reused, so all
                    ' checks see the same value.
                    durum = TypeHolder106.Apply(PhotoHolder080.Apply(PrintSettings.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(dt), EmbeddedData.ReadInt32(212184)), EmbeddedData.ReadInt32(212188))))

                    ' Each check calls SharedHolder048 with durum, a resource string and a flag
                    ' made from a stored integer, then compares the integer result with another
                    ' stored integer. The checks run in a fixed order and the first that holds
                    ' picks the message, so reordering them changes which message a record gets
                    ' when several hold at once.
                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(384043), EmbeddedData.ReadInt32(212192) <> 0) = EmbeddedData.ReadInt32(212196)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(21255)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(384074), EmbeddedData.ReadInt32(212200) <> 0) = EmbeddedData.ReadInt32(212204)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(21258)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(811289), EmbeddedData.ReadInt32(212208) <> 0) = EmbeddedData.ReadInt32(212212)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(21261)
                        Return uyariMesaj
                    End If

                    Dim secim1 As Integer
                    ' In this two-part test, secim1 gets the first stored integer only when both
                    ' SharedHolder048 results differ from their stored values, and the second
                    ' stored integer otherwise. A nonzero secim1 returns the message. AndAlso
                    ' skips the second call when the first result already equals its stored value.
                    If SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(811306), EmbeddedData.ReadInt32(212216) <> 0) <> EmbeddedData.ReadInt32(212220) AndAlso SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(811341), EmbeddedData.ReadInt32(212224) <> 0) <> EmbeddedData.ReadInt32(212228) Then
                        secim1 = EmbeddedData.ReadInt32(212232)
                    Else
                        secim1 = EmbeddedData.ReadInt32(212236)
                    End If
                    ' kontrol is reused for every test and holds only the result of the test just
                    ' made.
                    kontrol = secim1 <> 0
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(21264)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(811374), EmbeddedData.ReadInt32(212240) <> 0) = EmbeddedData.ReadInt32(212244)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(21267)
                        Return uyariMesaj
                    End If

                    ' The message returned here is the same resource returned after the command
                    ' below and when the first comparison fails. A caller therefore cannot tell
                    ' these three outcomes apart by the text alone.
                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(384121), EmbeddedData.ReadInt32(212248) <> 0) = EmbeddedData.ReadInt32(212252)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(478013)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(811435), EmbeddedData.ReadInt32(212256) <> 0) = EmbeddedData.ReadInt32(212260)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(492604)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(811474), EmbeddedData.ReadInt32(212264) <> 0) = EmbeddedData.ReadInt32(212268)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(492596)
                        Return uyariMesaj
                    End If

                    Dim secim2 As Integer
                    ' This test follows the same two-part pattern as secim1, with its own strings,
                    ' stored values and message.
                    If SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(811499), EmbeddedData.ReadInt32(212272) <> 0) <> EmbeddedData.ReadInt32(212276) AndAlso SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(811552), EmbeddedData.ReadInt32(212280) <> 0) <> EmbeddedData.ReadInt32(212284) Then
                        secim2 = EmbeddedData.ReadInt32(212288)
                    Else
                        secim2 = EmbeddedData.ReadInt32(212292)
                    End If
                    kontrol = secim2 <> 0
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(811611)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(811616), EmbeddedData.ReadInt32(212296) <> 0) = EmbeddedData.ReadInt32(212300)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(277975)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(384134), EmbeddedData.ReadInt32(212304) <> 0) = EmbeddedData.ReadInt32(212308)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(811681)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(384327), EmbeddedData.ReadInt32(212312) <> 0) = EmbeddedData.ReadInt32(212316)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(412114)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(811686), EmbeddedData.ReadInt32(212320) <> 0) = EmbeddedData.ReadInt32(212324)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(277996)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(384147), EmbeddedData.ReadInt32(212328) <> 0) = EmbeddedData.ReadInt32(212332)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(278001)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(811755), EmbeddedData.ReadInt32(212336) <> 0) = EmbeddedData.ReadInt32(212340)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(811830)
                        Return uyariMesaj
                    End If

                    Dim secim3 As Integer
                    ' This is the third two-part test of the same shape. Only a nonzero secim3
                    ' returns its message.
                    If SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(811835), EmbeddedData.ReadInt32(212344) <> 0) <> EmbeddedData.ReadInt32(212348) AndAlso SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(811886), EmbeddedData.ReadInt32(212352) <> 0) <> EmbeddedData.ReadInt32(212356) Then
                        secim3 = EmbeddedData.ReadInt32(212360)
                    Else
                        secim3 = EmbeddedData.ReadInt32(212364)
                    End If
                    kontrol = secim3 <> 0
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(811935)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(811940), EmbeddedData.ReadInt32(212368) <> 0) = EmbeddedData.ReadInt32(212372)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(811965)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(384270), EmbeddedData.ReadInt32(212376) <> 0) = EmbeddedData.ReadInt32(212380)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(412119)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(811970), EmbeddedData.ReadInt32(212384) <> 0) = EmbeddedData.ReadInt32(212388)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(812023)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(812028), EmbeddedData.ReadInt32(212392) <> 0) = EmbeddedData.ReadInt32(212396)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(812089)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(812096), EmbeddedData.ReadInt32(212400) <> 0) = EmbeddedData.ReadInt32(212404)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(812159)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(812166), EmbeddedData.ReadInt32(212408) <> 0) = EmbeddedData.ReadInt32(212412)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(812227)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(812234), EmbeddedData.ReadInt32(212416) <> 0) = EmbeddedData.ReadInt32(212420)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(812261)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(812268), EmbeddedData.ReadInt32(212424) <> 0) = EmbeddedData.ReadInt32(212428)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(812295)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(812302), EmbeddedData.ReadInt32(212432) <> 0) = EmbeddedData.ReadInt32(212436)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(812355)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(812362), EmbeddedData.ReadInt32(212440) <> 0) = EmbeddedData.ReadInt32(212444)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(812411)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(384205), EmbeddedData.ReadInt32(212448) <> 0) = EmbeddedData.ReadInt32(212452)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(812418)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(812425), EmbeddedData.ReadInt32(212456) <> 0) = EmbeddedData.ReadInt32(212460)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(812486)
                        Return uyariMesaj
                    End If

                    kontrol = SharedHolder048.Invoke(durum, ResourceStrings2.GetString2(812493), EmbeddedData.ReadInt32(212464) <> 0) = EmbeddedData.ReadInt32(212468)
                    If kontrol Then
                        uyariMesaj = ResourceStrings2.GetString2(812514)
                        Return uyariMesaj
                    End If

                    ' This is reached only when no check holds. It runs a command named by a
                    ' resource string, passing text built from a value of dt and the credentials
                    ' in ExportContext.AuthCredentials, along with Nothing and ErrorHolder.Error.
                    CommandKind.Execute(ResourceStrings2.GetString2(812521), NickelHolder.Invoke(ResourceStrings2.GetString2(812576), TypeHolder106.Apply(PhotoHolder080.Apply(PrintSettings.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(dt), EmbeddedData.ReadInt32(212472)), EmbeddedData.ReadInt32(212476))))), ExportContext.AuthCredentials.Primary, ExportContext.AuthCredentials.Secondary, Nothing, ErrorHolder.[Error])
                    uyariMesaj = ResourceStrings2.GetString2(478013)
                    Return uyariMesaj
                End If
                ' This is reached when the first comparison fails, and it carries the default
                ' message to the Return after the Try.
                uyariMesaj = ResourceStrings2.GetString2(478013)
            Catch hata As Exception
                ' The Boolean from QuartzHolder is turned into 1 or 0 and compared with a stored
                ' integer. Whether the form gets the error note therefore depends on that stored
                ' value, not on the Boolean directly.
                kontrol = If(QuartzHolder.Invoke(form), 1, 0) = EmbeddedData.ReadInt32(212480)
                ' The note combines the formatted key with the text that InstanceHolder403 derives
                ' from the caught exception.
                If kontrol Then form.AppendNote(TextFormatter.Invoke(ResourceStrings2.GetString2(812589), IdFormatter.Invoke(cariEFKOD), InstanceHolder403.Apply(hata)))
                ' A second command, named by a different resource string, is run with the same
                ' kind of text and the same credentials as the success-path command.
                CommandKind.Execute(ResourceStrings2.GetString2(812680), NickelHolder.Invoke(ResourceStrings2.GetString2(812576), TypeHolder106.Apply(PhotoHolder080.Apply(PrintSettings.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(dt), EmbeddedData.ReadInt32(212484)), EmbeddedData.ReadInt32(212488))))), ExportContext.AuthCredentials.Primary, ExportContext.AuthCredentials.Secondary, Nothing, ErrorHolder.[Error])
                ' The balloon text joins a value read from dt with a resource string. The icon is
                ' a stored integer cast to the WinForms ToolTipIcon enumeration.
                ShowBalloonTip(ResourceStrings2.GetString2(812735), NickelHolder.Invoke(TypeHolder106.Apply(PhotoHolder080.Apply(PrintSettings.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(dt), EmbeddedData.ReadInt32(212492)), EmbeddedData.ReadInt32(212496)))), ResourceStrings2.GetString2(812780)), CType(EmbeddedData.ReadInt32(212500), ToolTipIcon), EmbeddedData.ReadInt32(212504), Nothing, ErrorNotificationHolder.ErrorNotification)
                ' All three Boolean arguments come from stored integers tested against zero.
                ShowTrayNotification(EmbeddedData.ReadInt32(212508) <> 0, EmbeddedData.ReadInt32(212512) <> 0, ResourceStrings2.GetString2(195827), Nothing, "", "", EmbeddedData.ReadInt32(212516) <> 0)
            End Try
            ' This returns the default message when the first comparison fails, and Nothing after
            ' the inner Catch block has run.
            Return uyariMesaj
        Catch ex As Exception
            ' Throw without an operand rethrows the caught exception with its original stack
            ' trace, so the caller sees the query failure or the reporting failure unchanged.
            Throw
        End Try

    End Function


End Class
