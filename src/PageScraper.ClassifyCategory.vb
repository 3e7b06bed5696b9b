' Maps a primary text e and an optional secondary text o to a Category through a fixed cascade of
' keyword tests. Keywords, comparison modes and result values are all fetched at call time from
' StringTable and EmbeddedData by numeric offset, so the behaviour is set by those tables rather
' than by literals here. Four gate tests on the normalized e pick a branch, and sub-tests on e or
' o within that branch pick the category. Each branch ends in its own fallback return, so once a
' gate matches no later branch is tried, and input matching no gate gets the final fallback.
Partial Public NotInheritable Class PageScraper
    ''' <summary>
    ''' Returns the first category whose keyword test matches, so branch and test order is
    ''' significant. Any exception is passed on to the caller.
    ''' </summary>
    Public Shared Function Classify(ByVal e As String, Optional ByVal o As String = "") As Category
        Try
            ' The log call runs before the substitution below, so it records o exactly as the
            ' caller passed it, including when it was omitted.
            Sable.Write(SharedHolder432.Concat(StringTable.GetString(807235), e, StringTable.GetString(807296), o))
            ' When comparing o with the empty literal yields the stored result, o is replaced by
            ' e, so the later sub-tests that read o examine e instead; an omitted o is the usual
            ' way to reach this.
            If SharedHolder048.Compare(o, "", EmbeddedData.ReadInt32(210688) <> 0) = EmbeddedData.ReadInt32(210692) Then o = e
            ' First gate: either of two keywords against the normalized e. VB's Or does not
            ' short-circuit, so every Matches call in a condition runs, and Normalize is
            ' recomputed for each one.
            If SlotHolder011.Matches(ProtectedInstanceHolder066.Normalize(e), StringTable.GetString(807317), CType(EmbeddedData.ReadInt32(210696), CompareMethod)) Or SlotHolder011.Matches(ProtectedInstanceHolder066.Normalize(e), StringTable.GetString(807328), CType(EmbeddedData.ReadInt32(210700), CompareMethod)) Then
                ' Sub-tests in this branch read the raw e, not the normalized form. The
                ' four-keyword group here reappears at the head of every branch, but each use
                ' reads its own comparison-mode and result offsets, so the same keywords can give
                ' a different category per branch.
                If SlotHolder011.Matches(e, StringTable.GetString(807343), CType(EmbeddedData.ReadInt32(210704), CompareMethod)) Or SlotHolder011.Matches(e, StringTable.GetString(807354), CType(EmbeddedData.ReadInt32(210708), CompareMethod)) Or SlotHolder011.Matches(e, StringTable.GetString(807365), CType(EmbeddedData.ReadInt32(210712), CompareMethod)) Or SlotHolder011.Matches(e, StringTable.GetString(807376), CType(EmbeddedData.ReadInt32(210716), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210720), Category)
                ' This pair uses keyword 807398 alongside 807387, whereas the later branches pair
                ' 807387 with 807521.
                If SlotHolder011.Matches(e, StringTable.GetString(807387), CType(EmbeddedData.ReadInt32(210724), CompareMethod)) Or SlotHolder011.Matches(e, StringTable.GetString(807398), CType(EmbeddedData.ReadInt32(210728), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210732), Category)
                If SlotHolder011.Matches(e, StringTable.GetString(807407), CType(EmbeddedData.ReadInt32(210736), CompareMethod)) Or SlotHolder011.Matches(e, StringTable.GetString(807418), CType(EmbeddedData.ReadInt32(210740), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210744), Category)
                If SlotHolder011.Matches(e, StringTable.GetString(807429), CType(EmbeddedData.ReadInt32(210748), CompareMethod)) Or SlotHolder011.Matches(e, StringTable.GetString(807438), CType(EmbeddedData.ReadInt32(210752), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210756), Category)
                If SlotHolder011.Matches(e, StringTable.GetString(807447), CType(EmbeddedData.ReadInt32(210760), CompareMethod)) Or SlotHolder011.Matches(e, StringTable.GetString(807460), CType(EmbeddedData.ReadInt32(210764), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210768), Category)
                ' The only sub-test in this branch that uses the normalized e; it runs last, so
                ' any raw-text match above takes priority.
                If SlotHolder011.Matches(ProtectedInstanceHolder066.Normalize(e), StringTable.GetString(807473), CType(EmbeddedData.ReadInt32(210772), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210776), Category)
                ' Fallback for the first branch: reached when the gate matched but no sub-test
                ' did.
                Return CType(EmbeddedData.ReadInt32(210780), Category)
            End If
            ' Second gate, three keywords on the normalized e. From here on most sub-tests read o
            ' rather than e.
            If SlotHolder011.Matches(ProtectedInstanceHolder066.Normalize(e), StringTable.GetString(807488), CType(EmbeddedData.ReadInt32(210784), CompareMethod)) Or SlotHolder011.Matches(ProtectedInstanceHolder066.Normalize(e), StringTable.GetString(807499), CType(EmbeddedData.ReadInt32(210788), CompareMethod)) Or SlotHolder011.Matches(ProtectedInstanceHolder066.Normalize(e), StringTable.GetString(807510), CType(EmbeddedData.ReadInt32(210792), CompareMethod)) Then
                ' Example: if e passes this gate and o matches keyword 807354, the result is the
                ' category stored at offset 210812, even if o would also match a later group.
                If SlotHolder011.Matches(o, StringTable.GetString(807343), CType(EmbeddedData.ReadInt32(210796), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807354), CType(EmbeddedData.ReadInt32(210800), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807365), CType(EmbeddedData.ReadInt32(210804), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807376), CType(EmbeddedData.ReadInt32(210808), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210812), Category)
                If SlotHolder011.Matches(o, StringTable.GetString(807387), CType(EmbeddedData.ReadInt32(210816), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807521), CType(EmbeddedData.ReadInt32(210820), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210824), Category)
                If SlotHolder011.Matches(o, StringTable.GetString(807532), CType(EmbeddedData.ReadInt32(210828), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807545), CType(EmbeddedData.ReadInt32(210832), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807558), CType(EmbeddedData.ReadInt32(210836), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807569), CType(EmbeddedData.ReadInt32(210840), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210844), Category)
                ' Fallback for the second branch.
                Return CType(EmbeddedData.ReadInt32(210848), Category)
            End If
            ' Third gate, a single keyword on the normalized e, tried only when neither earlier
            ' gate matched.
            If SlotHolder011.Matches(ProtectedInstanceHolder066.Normalize(e), StringTable.GetString(807580), CType(EmbeddedData.ReadInt32(210852), CompareMethod)) Then
                If SlotHolder011.Matches(o, StringTable.GetString(807343), CType(EmbeddedData.ReadInt32(210856), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807354), CType(EmbeddedData.ReadInt32(210860), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807365), CType(EmbeddedData.ReadInt32(210864), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807376), CType(EmbeddedData.ReadInt32(210868), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210872), Category)
                ' Normalized o is tested against a keyword used only in this branch. It sits after
                ' the four-keyword group, so that group wins when both match.
                If SlotHolder011.Matches(ProtectedInstanceHolder066.Normalize(o), StringTable.GetString(807601), CType(EmbeddedData.ReadInt32(210876), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210880), Category)
                If SlotHolder011.Matches(o, StringTable.GetString(807387), CType(EmbeddedData.ReadInt32(210884), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807521), CType(EmbeddedData.ReadInt32(210888), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210892), Category)
                If SlotHolder011.Matches(o, StringTable.GetString(807532), CType(EmbeddedData.ReadInt32(210896), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807545), CType(EmbeddedData.ReadInt32(210900), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807558), CType(EmbeddedData.ReadInt32(210904), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807569), CType(EmbeddedData.ReadInt32(210908), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210912), Category)
                Return CType(EmbeddedData.ReadInt32(210916), Category)
            End If
            ' Fourth and last gate, one keyword on the normalized e.
            If SlotHolder011.Matches(ProtectedInstanceHolder066.Normalize(e), StringTable.GetString(807620), CType(EmbeddedData.ReadInt32(210920), CompareMethod)) Then
                If SlotHolder011.Matches(o, StringTable.GetString(807343), CType(EmbeddedData.ReadInt32(210924), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807354), CType(EmbeddedData.ReadInt32(210928), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807365), CType(EmbeddedData.ReadInt32(210932), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807376), CType(EmbeddedData.ReadInt32(210936), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210940), Category)
                ' Unlike its neighbours, this sub-test reads e rather than o.
                If SlotHolder011.Matches(e, StringTable.GetString(807643), CType(EmbeddedData.ReadInt32(210944), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210948), Category)
                If SlotHolder011.Matches(o, StringTable.GetString(807387), CType(EmbeddedData.ReadInt32(210952), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807521), CType(EmbeddedData.ReadInt32(210956), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210960), Category)
                If SlotHolder011.Matches(o, StringTable.GetString(807532), CType(EmbeddedData.ReadInt32(210964), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807545), CType(EmbeddedData.ReadInt32(210968), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807558), CType(EmbeddedData.ReadInt32(210972), CompareMethod)) Or SlotHolder011.Matches(o, StringTable.GetString(807569), CType(EmbeddedData.ReadInt32(210976), CompareMethod)) Then Return CType(EmbeddedData.ReadInt32(210980), Category)
                Return CType(EmbeddedData.ReadInt32(210984), Category)
            End If
            ' Final fallback: no gate matched, so o is never examined on this path.
            Return CType(EmbeddedData.ReadInt32(210988), Category)
        Catch ex As Exception
            ' A bare Throw rethrows the same exception with its original stack trace, so the Catch
            ' adds no handling of its own.
            Throw
        End Try
    End Function
End Class
