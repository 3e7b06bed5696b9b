' Decides whether processing may go on for a move from one level to another. It runs count queries
' through AppStartup.ExecuteCommand, and when a count falls below its threshold it returns early.
' When the source level comes before the target, it then runs a fixed sequence of ExecuteAction
' calls. Every threshold, command kind, flag and Boolean result is read from
' EmbeddedData.ReadInt32 at a fixed offset, and every text comes from StringTable.GetString, so
' the outcomes are set by those tables rather than by literals. Errors go to a message box only
' when AccessFlags.ShouldShowErrors allows it.
Imports System.Text

Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils

Partial Public NotInheritable Class ChoiceSet

    ''' <summary>
    ''' Compares the stored level fromLevel with the target toLevel and with counts read from the
    ''' database, and returns whether processing may continue. Every exception is caught here, so callers get a Boolean
    ''' and never an exception.
    ''' </summary>
    Private Shared Function CheckRangeWithDialog(ByVal fromLevel As Integer, ByVal toLevel As Integer) As Boolean
        Try

            ' This query runs on every call, before either level comparison. So a database failure
            ' here reaches the Catch even when no later branch would run.
            Dim recordCount As Integer = AppStartup.ExecuteCommand(StringTable.GetString(534245), CType(EmbeddedData.ReadInt32(152112), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(152116), "", Nothing, "", DefaultOptions.Value)
            ' This count query runs only when fromLevel is below the stored limit. A count below the
            ' limit ends the check before any action runs.
            If fromLevel < EmbeddedData.ReadInt32(152120) Then
                ' This reuses recordCount, so the value it holds from here on comes from this
                ' query rather than the first one.
                recordCount = AppStartup.ExecuteCommand(StringTable.GetString(534401), CType(EmbeddedData.ReadInt32(152124), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(152128), "", Nothing, "", DefaultOptions.Value)
                If recordCount < EmbeddedData.ReadInt32(152132) Then
                    ' Each early return yields True when its embedded value is nonzero and False
                    ' when it is zero. Different stopping points can therefore report different
                    ' outcomes to the caller.
                    Return EmbeddedData.ReadInt32(152136) <> 0
                End If
            End If

            ' The actions run only when fromLevel comes before toLevel. When fromLevel equals or follows
            ' toLevel, they are all skipped.
            If fromLevel < toLevel Then
                ' This is the first gate inside the action branch. Like the one above it, it
                ' compares a count against its own stored threshold and can end the check before
                ' any action runs.
                recordCount = AppStartup.ExecuteCommand(StringTable.GetString(535225), CType(EmbeddedData.ReadInt32(152140), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(152144), "", Nothing, "", DefaultOptions.Value)
                If recordCount < EmbeddedData.ReadInt32(152148) Then
                    Return EmbeddedData.ReadInt32(152152) <> 0
                End If

                ' The value of toLevel is appended to the end of the command text, so this count
                ' depends on the target level.
                recordCount = AppStartup.ExecuteCommand(StringTable.GetString(535346) & toLevel, CType(EmbeddedData.ReadInt32(152156), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(152160), "", Nothing, "", DefaultOptions.Value)
                ' Because the target is concatenated as text, a toLevel of 5 makes the command end
                ' in "5". A negative target adds a minus sign to the end of the command text.
                If recordCount < EmbeddedData.ReadInt32(152164) Then
                    Return EmbeddedData.ReadInt32(152168) <> 0
                End If

                ' Nine ExecuteAction calls run in a fixed order. Each passes the same first text
                ' and the same ninth text, plus flags and a connection kind read from its own
                ' offsets. A False result does not stop the sequence. Only an exception does,
                ' which jumps to the Catch and skips every call after it, even though the calls
                ' before it have already run.
                Call ExecuteAction(CType(EmbeddedData.ReadInt32(152172), ActionKind), StringTable.GetString(535403), "", "", "", EmbeddedData.ReadInt32(152176) <> 0, EmbeddedData.ReadInt32(152180) <> 0, CType(EmbeddedData.ReadInt32(152184), CommandKind.DbConnection), StringTable.GetString(20649), EmbeddedData.ReadInt32(152188) <> 0, EmbeddedData.ReadInt32(152192) <> 0)
                Call ExecuteAction(CType(EmbeddedData.ReadInt32(152196), ActionKind), StringTable.GetString(535403), StringTable.GetString(526339), StringTable.GetString(532652), "", EmbeddedData.ReadInt32(152200) <> 0, EmbeddedData.ReadInt32(152204) <> 0, CType(EmbeddedData.ReadInt32(152208), CommandKind.DbConnection), StringTable.GetString(20649), EmbeddedData.ReadInt32(152212) <> 0, EmbeddedData.ReadInt32(152216) <> 0)
                Call ExecuteAction(CType(EmbeddedData.ReadInt32(152220), ActionKind), StringTable.GetString(535403), StringTable.GetString(22989), StringTable.GetString(535426), "", EmbeddedData.ReadInt32(152224) <> 0, EmbeddedData.ReadInt32(152228) <> 0, CType(EmbeddedData.ReadInt32(152232), CommandKind.DbConnection), StringTable.GetString(20649), EmbeddedData.ReadInt32(152236) <> 0, EmbeddedData.ReadInt32(152240) <> 0)
                ' Five of the calls keep their Boolean result in a local. Each result is taken
                ' right after its call, so its position in this order determines which action it
                ' belongs to.
                Dim firstResult As Boolean = ExecuteAction(CType(EmbeddedData.ReadInt32(152244), ActionKind), StringTable.GetString(535403), StringTable.GetString(17442), StringTable.GetString(535449), "", EmbeddedData.ReadInt32(152248) <> 0, EmbeddedData.ReadInt32(152252) <> 0, CType(EmbeddedData.ReadInt32(152256), CommandKind.DbConnection), StringTable.GetString(20649), EmbeddedData.ReadInt32(152260) <> 0, EmbeddedData.ReadInt32(152264) <> 0)
                Dim secondResult As Boolean = ExecuteAction(CType(EmbeddedData.ReadInt32(152268), ActionKind), StringTable.GetString(535403), StringTable.GetString(21270), StringTable.GetString(535426), "", EmbeddedData.ReadInt32(152272) <> 0, EmbeddedData.ReadInt32(152276) <> 0, CType(EmbeddedData.ReadInt32(152280), CommandKind.DbConnection), StringTable.GetString(20649), EmbeddedData.ReadInt32(152284) <> 0, EmbeddedData.ReadInt32(152288) <> 0)
                Dim thirdResult As Boolean = ExecuteAction(CType(EmbeddedData.ReadInt32(152292), ActionKind), StringTable.GetString(535403), StringTable.GetString(23002), StringTable.GetString(535449), "", EmbeddedData.ReadInt32(152296) <> 0, EmbeddedData.ReadInt32(152300) <> 0, CType(EmbeddedData.ReadInt32(152304), CommandKind.DbConnection), StringTable.GetString(20649), EmbeddedData.ReadInt32(152308) <> 0, EmbeddedData.ReadInt32(152312) <> 0)
                Dim fourthResult As Boolean = ExecuteAction(CType(EmbeddedData.ReadInt32(152316), ActionKind), StringTable.GetString(535403), StringTable.GetString(526346), StringTable.GetString(535449), "", EmbeddedData.ReadInt32(152320) <> 0, EmbeddedData.ReadInt32(152324) <> 0, CType(EmbeddedData.ReadInt32(152328), CommandKind.DbConnection), StringTable.GetString(20649), EmbeddedData.ReadInt32(152332) <> 0, EmbeddedData.ReadInt32(152336) <> 0)
                Dim fifthResult As Boolean = ExecuteAction(CType(EmbeddedData.ReadInt32(152340), ActionKind), StringTable.GetString(535403), StringTable.GetString(526361), StringTable.GetString(535474), "", EmbeddedData.ReadInt32(152344) <> 0, EmbeddedData.ReadInt32(152348) <> 0, CType(EmbeddedData.ReadInt32(152352), CommandKind.DbConnection), StringTable.GetString(20649), EmbeddedData.ReadInt32(152356) <> 0, EmbeddedData.ReadInt32(152360) <> 0)
                Call ExecuteAction(CType(EmbeddedData.ReadInt32(152364), ActionKind), StringTable.GetString(535403), StringTable.GetString(526384), StringTable.GetString(533643), "", EmbeddedData.ReadInt32(152368) <> 0, EmbeddedData.ReadInt32(152372) <> 0, CType(EmbeddedData.ReadInt32(152376), CommandKind.DbConnection), StringTable.GetString(20649), EmbeddedData.ReadInt32(152380) <> 0, EmbeddedData.ReadInt32(152384) <> 0)

            End If
            ' This is reached either after the whole action sequence or straight away when
            ' fromLevel is not below toLevel. Both paths give the same stored result.
            Return EmbeddedData.ReadInt32(152388) <> 0
        Catch ex As Exception
            ' ShouldShowErrors only controls whether the message box appears. The function still
            ' returns the exception result whether or not it is shown.
            If AccessFlags.ShouldShowErrors() Then
                ' The box style comes from an embedded value, and its text is built from the
                ' caught exception by InstanceHolder403.DescribeError.
                MsgBox(InstanceHolder403.DescribeError(ex), CType(EmbeddedData.ReadInt32(152392), MsgBoxStyle), SessionSettings.Value)
            End If
            ' The exception result is read from its own offset. A caller can tell a failure from a
            ' normal stop only if this value differs from the others.
            Return EmbeddedData.ReadInt32(152396) <> 0
        End Try
    End Function
End Class
