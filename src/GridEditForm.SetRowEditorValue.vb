' Fills a PrintOptions object from a vertical-grid editor row and passes it, with the row, to
' PhotoHolder078.Invoke. Key comes either straight from the caller's key or from matching the
' row's kind string against two fixed lists of resource strings, with each list leading to one
' result string. TypeName is read from the row through the same SharedHolder014 and StatusMessages
' chain used for the kind. Detail is filled only when a test on the row's InstanceHolder63 value
' passes. Any exception goes to ErrorReporter along with the row, the key and whatever options
' exist so far, and is then rethrown.
Partial Public NotInheritable Class GridEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' key is optional and defaults to an empty string, so callers that omit it rely on the test
    ''' below to choose between a key derived from the row and a key copied from the argument.
    ''' </summary>
    Private Sub SetRowEditorValue(row As DevExpress.XtraVerticalGrid.Rows.EditorRow, Optional key As String = "")
        ' Declared outside the Try and set to Nothing so the Catch can still hand options to the
        ' error reporter even if the constructor itself throws.
        Dim options As PrintOptions = Nothing
        Try
            options = New PrintOptions()
            ' kind is assigned only in the derive-from-row branch, so it must not be read outside
            ' it.
            Dim kind As String
            ' flag is reused: first for the list results, then for the Detail test, each time
            ' overwritten before use.
            Dim flag As Boolean
            ' The comparison flag and the expected result are read from EmbeddedData rather than
            ' written as literals, so the branch taken depends on those stored values as well as
            ' on key.
            If SharedHolder048.Evaluate(key, "", EmbeddedData.ReadInt32(113436) <> 0) = EmbeddedData.ReadInt32(113440) Then
                ' The row's kind string is produced by passing the row through SharedHolder014 and
                ' then StatusMessages.
                kind = StatusMessages.Invoke(SharedHolder014.Invoke(row))
                Dim firstMatch As Integer
                ' Twenty-seven tests joined with OrElse, so evaluation stops at the first one that
                ' passes. Each one calls SharedHolder048.Evaluate with kind, a resource string and
                ' a stored flag, and compares the result with a stored integer. Adding a kind to
                ' this group means adding one more line of the same shape.
                If SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(16747), EmbeddedData.ReadInt32(113444) <> 0) = EmbeddedData.ReadInt32(113448) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(35404), EmbeddedData.ReadInt32(113452) <> 0) = EmbeddedData.ReadInt32(113456) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(60493), EmbeddedData.ReadInt32(113460) <> 0) = EmbeddedData.ReadInt32(113464) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(16934), EmbeddedData.ReadInt32(113468) <> 0) = EmbeddedData.ReadInt32(113472) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(81584), EmbeddedData.ReadInt32(113476) <> 0) = EmbeddedData.ReadInt32(113480) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(79436), EmbeddedData.ReadInt32(113484) <> 0) = EmbeddedData.ReadInt32(113488) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(80217), EmbeddedData.ReadInt32(113492) <> 0) = EmbeddedData.ReadInt32(113496) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(79574), EmbeddedData.ReadInt32(113500) <> 0) = EmbeddedData.ReadInt32(113504) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(80177), EmbeddedData.ReadInt32(113508) <> 0) = EmbeddedData.ReadInt32(113512) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(79973), EmbeddedData.ReadInt32(113516) <> 0) = EmbeddedData.ReadInt32(113520) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(16806), EmbeddedData.ReadInt32(113524) <> 0) = EmbeddedData.ReadInt32(113528) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(81675), EmbeddedData.ReadInt32(113532) <> 0) = EmbeddedData.ReadInt32(113536) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(81605), EmbeddedData.ReadInt32(113540) <> 0) = EmbeddedData.ReadInt32(113544) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(81700), EmbeddedData.ReadInt32(113548) <> 0) = EmbeddedData.ReadInt32(113552) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(16869), EmbeddedData.ReadInt32(113556) <> 0) = EmbeddedData.ReadInt32(113560) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(80414), EmbeddedData.ReadInt32(113564) <> 0) = EmbeddedData.ReadInt32(113568) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(80462), EmbeddedData.ReadInt32(113572) <> 0) = EmbeddedData.ReadInt32(113576) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(80797), EmbeddedData.ReadInt32(113580) <> 0) = EmbeddedData.ReadInt32(113584) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(80925), EmbeddedData.ReadInt32(113588) <> 0) = EmbeddedData.ReadInt32(113592) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(88294), EmbeddedData.ReadInt32(113596) <> 0) = EmbeddedData.ReadInt32(113600) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(80845), EmbeddedData.ReadInt32(113604) <> 0) = EmbeddedData.ReadInt32(113608) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(81313), EmbeddedData.ReadInt32(113612) <> 0) = EmbeddedData.ReadInt32(113616) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(78352), EmbeddedData.ReadInt32(113620) <> 0) = EmbeddedData.ReadInt32(113624) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(81770), EmbeddedData.ReadInt32(113628) <> 0) = EmbeddedData.ReadInt32(113632) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(78426), EmbeddedData.ReadInt32(113636) <> 0) = EmbeddedData.ReadInt32(113640) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(78067), EmbeddedData.ReadInt32(113644) <> 0) = EmbeddedData.ReadInt32(113648) OrElse
                    SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(81459), EmbeddedData.ReadInt32(113652) <> 0) = EmbeddedData.ReadInt32(113656) Then
                    firstMatch = EmbeddedData.ReadInt32(113664)
                Else
                    firstMatch = EmbeddedData.ReadInt32(113660)
                End If
                ' Only the low 8 bits count. For example, a stored value of 256 (&H100) masks to 0
                ' and gives False, while 257 masks to 1 and gives True.
                flag = (firstMatch And &HFF) <> 0
                If flag Then
                    ' A kind matched by the first list gets this fixed resource string as its key,
                    ' and the second list is skipped.
                    options.Key = ResourceStrings2.GetString2(200765)
                Else
                    ' The second list is consulted only when the first gives False, so a kind
                    ' present in both lists takes the first list's key.
                    Dim secondMatch As Integer
                    ' Twenty tests of the same shape as the first list, also short-circuited by
                    ' OrElse.
                    If SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(79127), EmbeddedData.ReadInt32(113668) <> 0) = EmbeddedData.ReadInt32(113672) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(79104), EmbeddedData.ReadInt32(113676) <> 0) = EmbeddedData.ReadInt32(113680) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(79150), EmbeddedData.ReadInt32(113684) <> 0) = EmbeddedData.ReadInt32(113688) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(79175), EmbeddedData.ReadInt32(113692) <> 0) = EmbeddedData.ReadInt32(113696) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(60853), EmbeddedData.ReadInt32(113700) <> 0) = EmbeddedData.ReadInt32(113704) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(80745), EmbeddedData.ReadInt32(113708) <> 0) = EmbeddedData.ReadInt32(113712) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(80141), EmbeddedData.ReadInt32(113716) <> 0) = EmbeddedData.ReadInt32(113720) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(78138), EmbeddedData.ReadInt32(113724) <> 0) = EmbeddedData.ReadInt32(113728) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(78504), EmbeddedData.ReadInt32(113732) <> 0) = EmbeddedData.ReadInt32(113736) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(78566), EmbeddedData.ReadInt32(113740) <> 0) = EmbeddedData.ReadInt32(113744) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(80610), EmbeddedData.ReadInt32(113748) <> 0) = EmbeddedData.ReadInt32(113752) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(80597), EmbeddedData.ReadInt32(113756) <> 0) = EmbeddedData.ReadInt32(113760) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(78836), EmbeddedData.ReadInt32(113764) <> 0) = EmbeddedData.ReadInt32(113768) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(78956), EmbeddedData.ReadInt32(113772) <> 0) = EmbeddedData.ReadInt32(113776) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(78896), EmbeddedData.ReadInt32(113780) <> 0) = EmbeddedData.ReadInt32(113784) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(79030), EmbeddedData.ReadInt32(113788) <> 0) = EmbeddedData.ReadInt32(113792) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(35411), EmbeddedData.ReadInt32(113796) <> 0) = EmbeddedData.ReadInt32(113800) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(80141), EmbeddedData.ReadInt32(113804) <> 0) = EmbeddedData.ReadInt32(113808) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(79549), EmbeddedData.ReadInt32(113812) <> 0) = EmbeddedData.ReadInt32(113816) OrElse
                        SharedHolder048.Evaluate(kind, ResourceStrings2.GetString2(81413), EmbeddedData.ReadInt32(113820) <> 0) = EmbeddedData.ReadInt32(113824) Then
                        secondMatch = EmbeddedData.ReadInt32(113832)
                    Else
                        secondMatch = EmbeddedData.ReadInt32(113828)
                    End If
                    flag = (secondMatch And &HFF) <> 0
                    ' When neither list gives True, Key is left at whatever value the PrintOptions
                    ' constructor set.
                    If flag Then options.Key = ResourceStrings2.GetString2(323752)
                End If
            Else
                ' Outside the derive branch, the caller's key is used exactly as passed, including
                ' an empty string.
                options.Key = key
            End If

            ' The kind chain is evaluated again here because kind is set only in the first branch.
            ' TypeName is therefore filled on every path that reaches this line.
            options.TypeName = StatusMessages.Invoke(SharedHolder014.Invoke(row))
            ' The Boolean from QuartzHolder.Evaluate is turned into 1 or 0 and compared with a
            ' stored integer. With a stored value of 1, Detail is filled when the test passes;
            ' with 0, only when it fails.
            flag = (If(QuartzHolder.Evaluate(ObjectIdentityProvider.Evaluate(InstanceHolder63.Invoke(SharedHolder014.Invoke(row)))), 1, 0) = EmbeddedData.ReadInt32(113836))
            ' Detail is taken from the same InstanceHolder63 value that was just tested, so it is
            ' left unset whenever the test above does not match.
            If flag Then options.Detail = PhotoHolder080.Invoke(InstanceHolder63.Invoke(SharedHolder014.Invoke(row)))

            ' The row and the finished options are passed on together. Every field above must be
            ' set before this call.
            PhotoHolder078.Invoke(row, options)
        Catch ex As Exception
            ' The reporter receives options as it stands at the failure point. It may be Nothing,
            ' or only partly filled if an earlier step threw.
            ErrorReporter.HandleItemClickError(ex, Me, row, key, options)
            ' A bare Throw rethrows the original exception with its stack trace, so callers still
            ' see the failure after it has been reported.
            Throw
        End Try
    End Sub

End Class
