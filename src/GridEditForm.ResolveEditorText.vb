' Builds display text for a vertical-grid editor row or a memo editor and returns Nothing when no
' rule matches. The row is examined first: checks on the row and on a type resolved from its text
' decide between a two-argument NickelHolder result and a four-argument SharedHolder432 result,
' which wraps a value read from the row between the row text and table strings. When the row
' checks fall through without returning, the memo is compared with the form's PrimaryMemoEdit and
' SecondaryMemoEdit and formatted through TextFormatter. Branch choices hinge on integers read
' from EmbeddedData, so changing those offsets changes which path runs.
Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Either argument may be omitted; each block is guarded by a QuartzHolder check on its own
    ''' argument before that argument is used further.
    ''' </summary>
    Private Function ResolveEditorText(Optional ByVal e As DevExpress.XtraVerticalGrid.Rows.EditorRow = Nothing, Optional o As DevExpress.XtraEditors.MemoEdit = Nothing) As String
        ' q is set only by the memo block and is what the method returns when no row branch
        ' returns early.
        Dim q As String = Nothing
        Dim r As String = Nothing
        Dim s As String
        Dim t As System.Type
        Dim u As String
        Dim x, y, z As Boolean
        ' If(check, 1, 0) turns the Boolean into 0 or 1 before comparing with a stored integer;
        ' for example a True check gives 1, so this block runs only when the stored value is also
        ' 1. Otherwise control goes straight to the memo block.
        If If(QuartzHolder.Invoke(e), 1, 0) = EmbeddedData.ReadInt32(111864) Then
            ' A string resolved from the row is compared with a table string; the result chooses
            ' between the keyword-list branch here and the type-based branch in the Else.
            If If(SharedHolder048.Invoke(SharedInstanceHolder040.Resolve(SharedHolder076.Resolve(e)), StringTable.GetString(332266), EmbeddedData.ReadInt32(111868) <> 0) = EmbeddedData.ReadInt32(111872), 1, 0) = EmbeddedData.ReadInt32(111876) Then
                ' Repeats the row check against a different stored value; when x is False this
                ' branch returns nothing and control falls through to the memo block.
                x = If(QuartzHolder.Invoke(e), 1, 0) = EmbeddedData.ReadInt32(111880)
                If x Then
                    s = StatusMessages.Resolve(SharedHolder014.Resolve(e))
                    Dim ca As Integer
                    ' s is tested against eighteen table strings with the same SharedHolder048
                    ' comparison; OrElse stops at the first match, which selects the first stored
                    ' value for ca.
                    If SharedHolder048.Invoke(s, StringTable.GetString(78956), EmbeddedData.ReadInt32(111884) <> 0) = EmbeddedData.ReadInt32(111888) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(79030), EmbeddedData.ReadInt32(111892) <> 0) = EmbeddedData.ReadInt32(111896) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(79893), EmbeddedData.ReadInt32(111900) <> 0) = EmbeddedData.ReadInt32(111904) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(79827), EmbeddedData.ReadInt32(111908) <> 0) = EmbeddedData.ReadInt32(111912) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(81534), EmbeddedData.ReadInt32(111916) <> 0) = EmbeddedData.ReadInt32(111920) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(81488), EmbeddedData.ReadInt32(111924) <> 0) = EmbeddedData.ReadInt32(111928) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(81872), EmbeddedData.ReadInt32(111932) <> 0) = EmbeddedData.ReadInt32(111936) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(78088), EmbeddedData.ReadInt32(111940) <> 0) = EmbeddedData.ReadInt32(111944) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(81255), EmbeddedData.ReadInt32(111948) <> 0) = EmbeddedData.ReadInt32(111952) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(80103), EmbeddedData.ReadInt32(111956) <> 0) = EmbeddedData.ReadInt32(111960) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(78200), EmbeddedData.ReadInt32(111964) <> 0) = EmbeddedData.ReadInt32(111968) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(81349), EmbeddedData.ReadInt32(111972) <> 0) = EmbeddedData.ReadInt32(111976) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(79643), EmbeddedData.ReadInt32(111980) <> 0) = EmbeddedData.ReadInt32(111984) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(80029), EmbeddedData.ReadInt32(111988) <> 0) = EmbeddedData.ReadInt32(111992) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(80232), EmbeddedData.ReadInt32(111996) <> 0) = EmbeddedData.ReadInt32(112000) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(78708), EmbeddedData.ReadInt32(112004) <> 0) = EmbeddedData.ReadInt32(112008) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(79194), EmbeddedData.ReadInt32(112012) <> 0) = EmbeddedData.ReadInt32(112016) OrElse
                        SharedHolder048.Invoke(s, StringTable.GetString(79791), EmbeddedData.ReadInt32(112020) <> 0) = EmbeddedData.ReadInt32(112024) Then
                        ca = EmbeddedData.ReadInt32(112032)
                    Else
                        ca = EmbeddedData.ReadInt32(112028)
                    End If
                    ' Only the low byte of ca counts: a value such as &H100 gives (&H100 And &HFF)
                    ' = 0, so y is False even though ca is nonzero.
                    y = (ca And &HFF) <> 0
                    If y Then
                        ' z compares the value read from the row with the empty string; on a match
                        ' the short two-argument result is returned, otherwise the read value goes
                        ' through AccessFlags.Apply and is placed between the row text and a
                        ' closing table string.
                        z = SharedHolder048.Invoke(PhotoHolder080.Resolve(InstanceHolder63.Resolve(SharedHolder014.Resolve(e))), "", EmbeddedData.ReadInt32(112036) <> 0) = EmbeddedData.ReadInt32(112040)
                        If z Then
                            Return NickelHolder.Invoke(StatusMessages.Resolve(SharedHolder014.Resolve(e)), StringTable.GetString(425426))
                        End If
                        Return SharedHolder432.Invoke(StatusMessages.Resolve(SharedHolder014.Resolve(e)), StringTable.GetString(202760), AccessFlags.Apply(Vortex.Invoke(PhotoHolder080.Resolve(InstanceHolder63.Resolve(SharedHolder014.Resolve(e)))), StringTable.GetString(19945)), StringTable.GetString(35428))
                    End If
                    ' Reached when y is False: one more keyword test on s selects the variant
                    ' whose middle part comes from TypeHolder78 with two table strings instead of
                    ' AccessFlags.
                    z = SharedHolder048.Invoke(s, StringTable.GetString(78566), EmbeddedData.ReadInt32(112044) <> 0) = EmbeddedData.ReadInt32(112048)
                    If z Then
                        Return SharedHolder432.Invoke(StatusMessages.Resolve(SharedHolder014.Resolve(e)), StringTable.GetString(202760), TypeHolder78.Resolve(PhotoHolder080.Resolve(InstanceHolder63.Resolve(SharedHolder014.Resolve(e))), StringTable.GetString(36914), StringTable.GetString(48356)), StringTable.GetString(35428))
                    End If
                    ' From here every path returns, so the memo block is never reached once
                    ' control gets this far.
                    r = TypeHolder78.Resolve(PhotoHolder080.Resolve(InstanceHolder63.Resolve(SharedHolder014.Resolve(e))), StringTable.GetString(35428), "")
                    z = If(SharedHolder048.Invoke(r, "", EmbeddedData.ReadInt32(112052) <> 0) = EmbeddedData.ReadInt32(112056), 1, 0) = EmbeddedData.ReadInt32(112060)
                    If z Then
                        ' y tests the object obtained through ObjectIdentityProvider from the
                        ' row's inner object; only when it passes is the read value used in the
                        ' four-argument result.
                        y = If(QuartzHolder.Invoke(ObjectIdentityProvider.Invoke(InstanceHolder63.Resolve(SharedHolder014.Resolve(e)))), 1, 0) = EmbeddedData.ReadInt32(112064)
                        If y Then
                            Return SharedHolder432.Invoke(StatusMessages.Resolve(SharedHolder014.Resolve(e)), StringTable.GetString(202760), TypeHolder78.Resolve(PhotoHolder080.Resolve(InstanceHolder63.Resolve(SharedHolder014.Resolve(e))), StringTable.GetString(35428), ""), StringTable.GetString(35428))
                        End If
                        Return NickelHolder.Invoke(StatusMessages.Resolve(SharedHolder014.Resolve(e)), StringTable.GetString(425426))
                    End If
                    Return NickelHolder.Invoke(StatusMessages.Resolve(SharedHolder014.Resolve(e)), StringTable.GetString(425426))
                End If
            Else
                ' The row text is resolved to a System.Type, and InstanceHolder242 tests it
                ' against four types named by table strings, in order; the first test that passes
                ' decides the result, and if none pass control falls through to the memo block.
                t = TypeResolver.Resolve(StatusMessages.Resolve(SharedHolder014.Resolve(e)))
                z = InstanceHolder242.Invoke(t, SharedHolder1042.Invoke(StringTable.GetString(52755)))
                If z Then
                    Return SharedHolder432.Invoke(StatusMessages.Resolve(SharedHolder014.Resolve(e)), StringTable.GetString(202760), TypeHolder78.Resolve(PhotoHolder080.Resolve(InstanceHolder63.Resolve(SharedHolder014.Resolve(e))), StringTable.GetString(35428), ""), StringTable.GetString(35428))
                End If
                z = InstanceHolder242.Invoke(t, SharedHolder1042.Invoke(StringTable.GetString(425437)))
                If z Then
                    ' Same output shape as the keyword branch above, so a change to one path's
                    ' format has a twin in the other.
                    Return SharedHolder432.Invoke(StatusMessages.Resolve(SharedHolder014.Resolve(e)), StringTable.GetString(202760), TypeHolder78.Resolve(PhotoHolder080.Resolve(InstanceHolder63.Resolve(SharedHolder014.Resolve(e))), StringTable.GetString(36914), StringTable.GetString(48356)), StringTable.GetString(35428))
                End If
                z = InstanceHolder242.Invoke(t, SharedHolder1042.Invoke(StringTable.GetString(425466)))
                If z Then
                    ' Mirrors the y branch of the keyword path: an empty read value yields the
                    ' short result, otherwise the AccessFlags form.
                    y = SharedHolder048.Invoke(PhotoHolder080.Resolve(InstanceHolder63.Resolve(SharedHolder014.Resolve(e))), "", EmbeddedData.ReadInt32(112068) <> 0) = EmbeddedData.ReadInt32(112072)
                    If y Then
                        Return NickelHolder.Invoke(StatusMessages.Resolve(SharedHolder014.Resolve(e)), StringTable.GetString(425426))
                    End If
                    Return SharedHolder432.Invoke(StatusMessages.Resolve(SharedHolder014.Resolve(e)), StringTable.GetString(202760), AccessFlags.Apply(Vortex.Invoke(PhotoHolder080.Resolve(InstanceHolder63.Resolve(SharedHolder014.Resolve(e)))), StringTable.GetString(19945)), StringTable.GetString(35428))
                End If
                z = InstanceHolder242.Invoke(t, SharedHolder1042.Invoke(StringTable.GetString(425497)))
                If z Then
                    Return SharedHolder432.Invoke(StatusMessages.Resolve(SharedHolder014.Resolve(e)), StringTable.GetString(202760), TypeHolder78.Resolve(PhotoHolder080.Resolve(InstanceHolder63.Resolve(SharedHolder014.Resolve(e))), StringTable.GetString(35428), ""), StringTable.GetString(35428))
                End If
            End If
        End If
        ' Memo block, reached only when the row block did not return; o is checked the same way e
        ' was at the top.
        z = If(QuartzHolder.Invoke(o), 1, 0) = EmbeddedData.ReadInt32(112076)
        If z Then
            ' PopoverHost checks a value read from o against a table string; only when it passes
            ' is o compared with the form's two memo fields.
            y = PopoverHost.Invoke(ObjectReader.Resolve(o), StringTable.GetString(21258), EmbeddedData.ReadInt32(112080) <> 0)
            If y Then
                u = SharedInstanceHolder040.Resolve(o)
                ' u is compared with the same resolver applied to PrimaryMemoEdit to find which
                ' memo edit was passed; PrimaryMemoEdit wins if both would match, because
                ' SecondaryMemoEdit is tested only in the Else.
                x = SharedHolder048.Invoke(u, SharedInstanceHolder040.Resolve(PrimaryMemoEdit), EmbeddedData.ReadInt32(112084) <> 0) = EmbeddedData.ReadInt32(112088)
                If x Then
                    ' Each memo edit has its own prefix table string; the value from o, read
                    ' through ReaderHost and SharedHolder151, is passed with a closing table
                    ' string to TextFormatter.
                    q = TextFormatter.Invoke(StringTable.GetString(425526), TypeHolder78.Resolve(SharedHolder151.Resolve(ReaderHost.Resolve(o)), StringTable.GetString(35428), ""), StringTable.GetString(35428))
                Else
                    z = SharedHolder048.Invoke(u, SharedInstanceHolder040.Resolve(SecondaryMemoEdit), EmbeddedData.ReadInt32(112092) <> 0) = EmbeddedData.ReadInt32(112096)
                    If z Then
                        q = TextFormatter.Invoke(StringTable.GetString(425547), TypeHolder78.Resolve(SharedHolder151.Resolve(ReaderHost.Resolve(o)), StringTable.GetString(35428), ""), StringTable.GetString(35428))
                    End If
                End If
            End If
        End If
        ' Nothing when o was omitted, failed a check, or matched neither memo edit.
        Return q
    End Function
End Class
