' Fills eighteen DevExpress text editors on the form from one table returned by
' AppStartup.QueryTable. LoadRecordData runs the query and applies one guard that can end the load
' before any editor is touched. It then handles the editors strictly in order from FieldEdit01 to
' FieldEdit18, each with its own column key from ResourceStrings2 and its own EmbeddedData
' offsets. The table variable is the only state these steps share. It is also handed to
' ErrorReporter when anything throws, and the exception then passes on to the caller.
Partial Public NotInheritable Class AuthorizedPersonForm

    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each of these eighteen editors is written by exactly one statement in LoadRecordData, in
    ''' numeric order; WithEvents lets their events be bound with Handles clauses.
    ''' </summary>
    Friend WithEvents FieldEdit01 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit02 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit03 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit04 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit05 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit06 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit07 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit08 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit09 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit10 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit11 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit12 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit13 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit14 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit15 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit16 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit17 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents FieldEdit18 As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' Has the standard sender/EventArgs signature, but the body uses sender and e only to pass
    ''' them to ErrorReporter on failure.
    ''' </summary>
    Private Sub LoadRecordData(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Declared before the Try and set to Nothing so the Catch block can always refer to it; if
        ' QueryTable itself throws, ErrorReporter receives Nothing instead of a table.
        Dim dv As DataTable = Nothing
        Try
            ' The query text comes from ResourceStrings2 key 269473, the command kind is an
            ' EmbeddedData integer cast to CommandKind, and the third argument is an empty string;
            ' every later step reads from this one result, so a failure here means no editor is
            ' filled.
            dv = AppStartup.QueryTable(ResourceStrings2.GetString2(269473), CType(EmbeddedData.ReadInt32(73708), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(73712))
            ' Guard run before any editor changes: a value derived from the table through
            ' SharedInstanceHolder062 and PhotoHolder117 is compared with the integer at offset
            ' 73716, and on a match the method returns quietly, leaving all eighteen editors as
            ' they were.
            If PhotoHolder117.Invoke(SharedInstanceHolder062.Invoke(dv)) = EmbeddedData.ReadInt32(73716) Then
                Exit Sub
            End If
            ' Pattern used for every editor: the null test maps DBNull to 1 and anything else to
            ' 0, and compares that with the next offset, so FieldEdit01 is filled from a DBNull
            ' value only if offset 73724 holds 1, and from a non-null value only if it holds 0.
            ' When the test passes, the value is read again using offset 73728 rather than the
            ' 73720 used in the test, converted by DefaultHolder55.ConvertValue, and passed with
            ' the editor to Orbit.Invoke; otherwise the editor keeps its current content.
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73720)), ResourceStrings2.GetString2(53922)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73724) Then Orbit.Invoke(Me.FieldEdit01, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73728)), ResourceStrings2.GetString2(53922))))
            ' Repeats the FieldEdit01 logic with its own column key and offsets that advance by 12
            ' per editor: FieldEdit02 tests with 73732, compares with 73736 and reads with 73740.
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73732)), ResourceStrings2.GetString2(23002)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73736) Then Orbit.Invoke(Me.FieldEdit02, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73740)), ResourceStrings2.GetString2(23002))))
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73744)), ResourceStrings2.GetString2(357504)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73748) Then Orbit.Invoke(Me.FieldEdit03, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73752)), ResourceStrings2.GetString2(357504))))
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73756)), ResourceStrings2.GetString2(357529)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73760) Then Orbit.Invoke(Me.FieldEdit04, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73764)), ResourceStrings2.GetString2(357529))))
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73768)), ResourceStrings2.GetString2(85392)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73772) Then Orbit.Invoke(Me.FieldEdit05, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73776)), ResourceStrings2.GetString2(85392))))
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73780)), ResourceStrings2.GetString2(357544)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73784) Then Orbit.Invoke(Me.FieldEdit06, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73788)), ResourceStrings2.GetString2(357544))))
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73792)), ResourceStrings2.GetString2(357549)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73796) Then Orbit.Invoke(Me.FieldEdit07, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73800)), ResourceStrings2.GetString2(357549))))
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73804)), ResourceStrings2.GetString2(357564)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73808) Then Orbit.Invoke(Me.FieldEdit08, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73812)), ResourceStrings2.GetString2(357564))))
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73816)), ResourceStrings2.GetString2(356367)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73820) Then Orbit.Invoke(Me.FieldEdit09, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73824)), ResourceStrings2.GetString2(356367))))
            ' The table goes through SharedInstanceHolder062 anew in every test and every read
            ' rather than once up front, so each value comes from whatever that call returns at
            ' that moment.
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73828)), ResourceStrings2.GetString2(356417)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73832) Then Orbit.Invoke(Me.FieldEdit10, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73836)), ResourceStrings2.GetString2(356417))))
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73840)), ResourceStrings2.GetString2(357583)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73844) Then Orbit.Invoke(Me.FieldEdit11, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73848)), ResourceStrings2.GetString2(357583))))
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73852)), ResourceStrings2.GetString2(30106)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73856) Then Orbit.Invoke(Me.FieldEdit12, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73860)), ResourceStrings2.GetString2(30106))))
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73864)), ResourceStrings2.GetString2(357590)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73868) Then Orbit.Invoke(Me.FieldEdit13, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73872)), ResourceStrings2.GetString2(357590))))
            ' A failed test for one editor never stops the next one, so any mix of filled and
            ' untouched editors can result.
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73876)), ResourceStrings2.GetString2(90008)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73880) Then Orbit.Invoke(Me.FieldEdit14, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73884)), ResourceStrings2.GetString2(90008))))
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73888)), ResourceStrings2.GetString2(90023)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73892) Then Orbit.Invoke(Me.FieldEdit15, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73896)), ResourceStrings2.GetString2(90023))))
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73900)), ResourceStrings2.GetString2(90048)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73904) Then Orbit.Invoke(Me.FieldEdit16, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73908)), ResourceStrings2.GetString2(90048))))
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73912)), ResourceStrings2.GetString2(30169)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73916) Then Orbit.Invoke(Me.FieldEdit17, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73920)), ResourceStrings2.GetString2(30169))))
            ' Last editor, whose offsets end at 73932; nothing is written after this line before
            ' the method returns normally.
            If If(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73924)), ResourceStrings2.GetString2(90067)) Is System.DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(73928) Then Orbit.Invoke(Me.FieldEdit18, DefaultHolder55.ConvertValue(SingletonHolder32.Invoke(ColumnAccessor.Invoke(SharedInstanceHolder062.Invoke(dv), EmbeddedData.ReadInt32(73932)), ResourceStrings2.GetString2(90067))))
        Catch ex As Exception
            ' Editors filled before the failing step keep their new content, since nothing is
            ' rolled back; ErrorReporter receives the exception, the form, the original event
            ' arguments and the table, which is Nothing if the query itself failed.
            ErrorReporter.HandleItemClickError(ex, Me, sender, e, dv)
            ' A bare Throw rethrows the same exception with its original stack trace, so the
            ' caller still sees the failure after it has been reported.
            Throw
        End Try
    End Sub
End Class
