' Runs a tiered series of startup commands, gated by comparing the shared field _storedLevel
' against thresholds read from EmbeddedData. RunStartupChecks first asks CheckSchema for a verdict
' and may return at once. Otherwise it applies each tier whose threshold exceeds _storedLevel, in
' fixed order, through ExecuteAction, TryRunCommand and AppStartup.ExecuteCommand. Integer results
' from ExecuteCommand gate early exits that skip all later tiers. Every Boolean it returns is an
' embedded integer tested against zero, and any exception is recorded, optionally shown, and
' turned into a stored result.
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports System.ServiceModel

Partial Public NotInheritable Class ChoiceSet

#Region "Variable"

#End Region

#Region "Basic Function"

    ''' <summary>
    ''' Returns a Boolean taken from EmbeddedData at whichever exit is reached: the early verdict, a
    ''' failed command gate, the end of all tiers, or the Catch block. The ElseIf tier and the two
    ''' later If tiers are independent tests of the same field, and _storedLevel is not assigned
    ''' anywhere in this method, so one value decides every tier.
    ''' </summary>
    Private Shared Function RunStartupChecks(e As Integer) As Boolean
        Try
            Dim i As Integer
            ' CheckSchema's Boolean is turned into 1 or 0 so it can be compared with an embedded
            ' integer. For example, True becomes 1, and if the value at 151776 is also 1, the
            ' function returns at once with the value at 151780. That skips the ElseIf tier and
            ' both later tiers, because Return leaves the method.
            If If(CheckSchema(EmbeddedData.ReadInt32(151772) <> 0), 1, 0) = EmbeddedData.ReadInt32(151776) Then
                Return EmbeddedData.ReadInt32(151780) <> 0
            ElseIf _storedLevel < EmbeddedData.ReadInt32(151784) Then
                ' The four ExecuteAction calls share the same first and ninth string arguments and
                ' differ only in the second to fourth strings. Each reads its kind and its four
                ' flags from consecutive EmbeddedData offsets that step by four, one Int32 per
                ' slot, and they run in the order written.
                ChoiceSet.ExecuteAction(CType(EmbeddedData.ReadInt32(151788), ActionKind),
                    ResourceStrings2.GetString2(533585),
                    "",
                    "",
                    "",
                    EmbeddedData.ReadInt32(151792) <> 0,
                    EmbeddedData.ReadInt32(151796) <> 0,
                    CType(EmbeddedData.ReadInt32(151800), CommandKind.DbConnection),
                    ResourceStrings2.GetString2(20649),
                    EmbeddedData.ReadInt32(151804) <> 0,
                    EmbeddedData.ReadInt32(151808) <> 0)
                ChoiceSet.ExecuteAction(CType(EmbeddedData.ReadInt32(151812), ActionKind),
                    ResourceStrings2.GetString2(533585),
                    ResourceStrings2.GetString2(29091),
                    ResourceStrings2.GetString2(533618),
                    "",
                    EmbeddedData.ReadInt32(151816) <> 0,
                    EmbeddedData.ReadInt32(151820) <> 0,
                    CType(EmbeddedData.ReadInt32(151824), CommandKind.DbConnection),
                    ResourceStrings2.GetString2(20649),
                    EmbeddedData.ReadInt32(151828) <> 0,
                    EmbeddedData.ReadInt32(151832) <> 0)
                ChoiceSet.ExecuteAction(CType(EmbeddedData.ReadInt32(151836), ActionKind),
                    ResourceStrings2.GetString2(533585),
                    ResourceStrings2.GetString2(29049),
                    ResourceStrings2.GetString2(533643),
                    ResourceStrings2.GetString2(21255),
                    EmbeddedData.ReadInt32(151840) <> 0,
                    EmbeddedData.ReadInt32(151844) <> 0,
                    CType(EmbeddedData.ReadInt32(151848), CommandKind.DbConnection),
                    ResourceStrings2.GetString2(20649),
                    EmbeddedData.ReadInt32(151852) <> 0,
                    EmbeddedData.ReadInt32(151856) <> 0)
                ChoiceSet.ExecuteAction(CType(EmbeddedData.ReadInt32(151860), ActionKind),
                    ResourceStrings2.GetString2(533585),
                    ResourceStrings2.GetString2(202021),
                    ResourceStrings2.GetString2(533650),
                    "",
                    EmbeddedData.ReadInt32(151864) <> 0,
                    EmbeddedData.ReadInt32(151868) <> 0,
                    CType(EmbeddedData.ReadInt32(151872), CommandKind.DbConnection),
                    ResourceStrings2.GetString2(20649),
                    EmbeddedData.ReadInt32(151876) <> 0,
                    EmbeddedData.ReadInt32(151880) <> 0)
                ' sql is reassigned by each TryRunCommand that stores its result, so it holds only
                ' the latest one. No result here is tested, so a failed command does not stop the
                ' commands after it, and only an exception diverts control to the Catch block.
                Dim sql As Boolean
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(101792), ResourceStrings2.GetString2(317719), EmbeddedData.ReadInt32(151884) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(102113), ResourceStrings2.GetString2(317719), EmbeddedData.ReadInt32(151888) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(101912), ResourceStrings2.GetString2(317719), EmbeddedData.ReadInt32(151892) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(101967), ResourceStrings2.GetString2(317719), EmbeddedData.ReadInt32(151896) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(102032), ResourceStrings2.GetString2(317719), EmbeddedData.ReadInt32(151900) <> 0)
                ' The calls are grouped by their second argument: five share one value, this call
                ' uses its own, the long run below shares another, and the last five share a
                ' fourth. The order within and across groups is the order they run.
                ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(102977), ResourceStrings2.GetString2(8476), EmbeddedData.ReadInt32(151904) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(102190), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151908) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(105028), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151912) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(101855), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151916) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(102237), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151920) <> 0)
                ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(103112), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151924) <> 0)
                ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(104671), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151928) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(102272), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151932) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(103344), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151936) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(102347), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151940) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(103177), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151944) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(104736), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151948) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(103012), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151952) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(101338), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151956) <> 0)
                ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(101403), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151960) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(103269), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151964) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(101484), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151968) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(101541), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151972) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(101620), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151976) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(102853), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151980) <> 0)
                ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(102910), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151984) <> 0)
                ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(101721), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151988) <> 0)
                ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(103220), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151992) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(533673), ResourceStrings2.GetString2(17332), EmbeddedData.ReadInt32(151996) <> 0)
                ' These five calls use a second argument shared by no earlier call in this method.
                ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(36005), ResourceStrings2.GetString2(533704), EmbeddedData.ReadInt32(152000) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(36084), ResourceStrings2.GetString2(533704), EmbeddedData.ReadInt32(152004) <> 0)
                ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(36169), ResourceStrings2.GetString2(533704), EmbeddedData.ReadInt32(152008) <> 0)
                ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(36350), ResourceStrings2.GetString2(533704), EmbeddedData.ReadInt32(152012) <> 0)
                sql = ChoiceSet.TryRunCommand(ResourceStrings2.GetString2(36647), ResourceStrings2.GetString2(533704), EmbeddedData.ReadInt32(152016) <> 0)
                ' Unlike TryRunCommand, ExecuteCommand yields an integer that is checked. If it is
                ' below the embedded threshold, the method returns the value at 152032, and
                ' neither later tier runs, even when _storedLevel is below their thresholds.
                i = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(533717), CType(EmbeddedData.ReadInt32(152020), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(152024), "", Nothing, "", DefaultOptions.Value)
                If i < EmbeddedData.ReadInt32(152028) Then
                    Return EmbeddedData.ReadInt32(152032) <> 0
                End If
            End If
            ' This is a separate If and not part of the chain above, so the blocks add up. When
            ' _storedLevel is below every threshold, the earlier block runs, then this one, then
            ' the next, in that order.
            If _storedLevel < EmbeddedData.ReadInt32(152036) Then
                ' i is overwritten by the next call before any test, so only the second command's
                ' result decides whether this tier stops the method. The first command can change
                ' control flow only by throwing.
                i = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(533776), CType(EmbeddedData.ReadInt32(152040), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(152044), "", Nothing, "", DefaultOptions.Value)
                i = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(534048), CType(EmbeddedData.ReadInt32(152048), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(152052), "", Nothing, "", DefaultOptions.Value)
                If i < EmbeddedData.ReadInt32(152056) Then
                    Return EmbeddedData.ReadInt32(152060) <> 0
                End If
            End If
            If _storedLevel < EmbeddedData.ReadInt32(152064) Then
                ' Here each command is tested right after it runs, so a low result from the first
                ' returns before the second is attempted.
                i = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(534109), CType(EmbeddedData.ReadInt32(152068), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(152072), "", Nothing, "", DefaultOptions.Value)
                If i < EmbeddedData.ReadInt32(152076) Then
                    Return EmbeddedData.ReadInt32(152080) <> 0
                End If
                i = AppStartup.ExecuteCommand(ResourceStrings2.GetString2(534184), CType(EmbeddedData.ReadInt32(152084), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(152088), "", Nothing, "", DefaultOptions.Value)
                If i < EmbeddedData.ReadInt32(152092) Then
                    Return EmbeddedData.ReadInt32(152096) <> 0
                End If
            End If
            ' Reached only when no gate returned early: either every tier that ran passed its
            ' check, or _storedLevel was at or above every threshold and no tier ran.
            Return EmbeddedData.ReadInt32(152100) <> 0
        Catch ex As Exception
            ' The error is recorded before anything is shown. The message box appears only when
            ' error display is enabled, and its style is taken from EmbeddedData.
            InstanceHolder252.SetError(ex)
            If CommandKind.IsErrorDisplayEnabled() Then MessageBoxHelper.ShowMessage(InstanceHolder403.GetMessage(ex), CType(EmbeddedData.ReadInt32(152104), MsgBoxStyle), SessionSettings.Value)
            ' Assigning to the function name sets the return value without leaving the block, so
            ' SharedInstanceHolder121.Reset still runs and the method then returns this stored
            ' value.
            RunStartupChecks = EmbeddedData.ReadInt32(152108) <> 0
            SharedInstanceHolder121.Reset()
        End Try
    End Function

    Private Shared Function CheckSchema(ByVal withEntries As Boolean) As Boolean
        Throw New NotSupportedException("ChoiceSet.CheckSchema: the schema check that decides whether the startup updates run is not part of the program's source.")
    End Function

#End Region

End Class
