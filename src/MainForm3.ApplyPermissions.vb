' Part of MainForm3 made of one method that works in three passes over the same 17 moduleElement
' fields and 14 moduleBarItem fields. The first pass gives every control a stored value. The
' second pass finds the first test that matches the given name and gives a subset of those
' controls new stored values. The third pass gives each bar item a result from
' ExportContext.IsAllowed, whichever test matched. Every value and flag is read from EmbeddedData
' at a fixed offset, so the code fixes which control gets which stored value, not the values
' themselves.
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraPrinting
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Filtering
Imports DevExpress.XtraVerticalGrid.ViewInfo
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.XtraVerticalGrid.Rows
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraReports.UI
Imports DevExpress.DataAccess.Sql
Imports Devexpress.Spreadsheet
Imports DevExpress.XtraSpreadsheet
Imports DevExpress.XtraRichEdit
Imports System.ServiceModel
Imports System.Drawing.Printing
Imports DevExpress.XtraBars.Helpers
Imports System.Data.SqlClient
Imports DevExpress.XtraRichEdit.Layout
Imports DevExpress.XtraEditors.Repository
Imports System.Timers
Imports HtmlAgilityPack
Imports DevExpress.XtraEditors.DXErrorProvider
Partial Public NotInheritable Class MainForm3
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Sets which screen sections and toolbar commands are shown for the selected role group, then sets each
    ''' command's permission state. Every call first applies a full baseline, so the result depends
    ''' only on selected and not on any earlier call.
    ''' </summary>
    Private Sub ApplyPermissions(ByVal selected As String)
        ' One Try covers all three passes, so a failure anywhere goes to the single Catch below.
        ' Controls changed before the failing call keep their new values, because nothing is
        ' undone.
        Try
            ' The baseline pass writes each of the 17 moduleElement fields once, in numeric order,
            ' through SlotHolder013.Apply. Its Boolean is True whenever the stored Int32 is not
            ' zero. The branches below only overwrite, so any element a branch leaves out keeps
            ' the value set here.
            SlotHolder013.Apply(moduleElement1, EmbeddedData.ReadInt32(122308) <> 0)
            SlotHolder013.Apply(moduleElement2, EmbeddedData.ReadInt32(122312) <> 0)
            SlotHolder013.Apply(moduleElement3, EmbeddedData.ReadInt32(122316) <> 0)
            SlotHolder013.Apply(moduleElement4, EmbeddedData.ReadInt32(122320) <> 0)
            SlotHolder013.Apply(moduleElement5, EmbeddedData.ReadInt32(122324) <> 0)
            SlotHolder013.Apply(moduleElement6, EmbeddedData.ReadInt32(122328) <> 0)
            SlotHolder013.Apply(moduleElement7, EmbeddedData.ReadInt32(122332) <> 0)
            SlotHolder013.Apply(moduleElement8, EmbeddedData.ReadInt32(122336) <> 0)
            SlotHolder013.Apply(moduleElement9, EmbeddedData.ReadInt32(122340) <> 0)
            SlotHolder013.Apply(moduleElement10, EmbeddedData.ReadInt32(122344) <> 0)
            ' moduleElement11 is set only here. None of the branches below touches it, so it has
            ' the baseline value for every name.
            SlotHolder013.Apply(moduleElement11, EmbeddedData.ReadInt32(122348) <> 0)
            SlotHolder013.Apply(moduleElement12, EmbeddedData.ReadInt32(122352) <> 0)
            SlotHolder013.Apply(moduleElement13, EmbeddedData.ReadInt32(122356) <> 0)
            SlotHolder013.Apply(moduleElement14, EmbeddedData.ReadInt32(122360) <> 0)
            SlotHolder013.Apply(moduleElement15, EmbeddedData.ReadInt32(122364) <> 0)
            SlotHolder013.Apply(moduleElement16, EmbeddedData.ReadInt32(122368) <> 0)
            SlotHolder013.Apply(moduleElement17, EmbeddedData.ReadInt32(122372) <> 0)
            ' The 14 bar items get their baseline through SlotHolder075.Apply with a
            ' BarItemVisibility value. CType on an enum does not check the range, so any stored
            ' Int32 reaches Apply unchanged.
            SlotHolder075.Apply(moduleBarItem1, CType(EmbeddedData.ReadInt32(122376), BarItemVisibility))
            SlotHolder075.Apply(moduleBarItem2, CType(EmbeddedData.ReadInt32(122380), BarItemVisibility))
            SlotHolder075.Apply(moduleBarItem3, CType(EmbeddedData.ReadInt32(122384), BarItemVisibility))
            SlotHolder075.Apply(moduleBarItem4, CType(EmbeddedData.ReadInt32(122388), BarItemVisibility))
            SlotHolder075.Apply(moduleBarItem5, CType(EmbeddedData.ReadInt32(122392), BarItemVisibility))
            SlotHolder075.Apply(moduleBarItem6, CType(EmbeddedData.ReadInt32(122396), BarItemVisibility))
            SlotHolder075.Apply(moduleBarItem7, CType(EmbeddedData.ReadInt32(122400), BarItemVisibility))
            SlotHolder075.Apply(moduleBarItem8, CType(EmbeddedData.ReadInt32(122404), BarItemVisibility))
            SlotHolder075.Apply(moduleBarItem9, CType(EmbeddedData.ReadInt32(122408), BarItemVisibility))
            SlotHolder075.Apply(moduleBarItem10, CType(EmbeddedData.ReadInt32(122412), BarItemVisibility))
            SlotHolder075.Apply(moduleBarItem11, CType(EmbeddedData.ReadInt32(122416), BarItemVisibility))
            SlotHolder075.Apply(moduleBarItem12, CType(EmbeddedData.ReadInt32(122420), BarItemVisibility))
            SlotHolder075.Apply(moduleBarItem13, CType(EmbeddedData.ReadInt32(122424), BarItemVisibility))
            SlotHolder075.Apply(moduleBarItem14, CType(EmbeddedData.ReadInt32(122428), BarItemVisibility))
            ' The ElseIf chain runs in order and stops at the first match, so a name that would
            ' match two tests only gets the earlier one. Each test calls SharedHolder048.Compare
            ' with selected, a resource string and a flag from a stored Int32, then compares the
            ' result with another stored Int32. This branch overwrites 9 elements and 7 bar items.
            ' Elements 1, 2, 3, 5, 6, 8 and 11 and bar items 4, 5, 6, 7, 8, 10 and 11 keep the
            ' baseline.
            If SharedHolder048.Compare(selected, ResourceStrings2.GetString2(384043), EmbeddedData.ReadInt32(122432) <> 0) = EmbeddedData.ReadInt32(122436) Then
                ' Inside a branch, the order of the Apply calls only matters if
                ' SlotHolder013.Apply has side effects between controls, because each control is
                ' written at most once per branch.
                SlotHolder013.Apply(moduleElement12, EmbeddedData.ReadInt32(122440) <> 0)
                SlotHolder013.Apply(moduleElement13, EmbeddedData.ReadInt32(122444) <> 0)
                SlotHolder013.Apply(moduleElement7, EmbeddedData.ReadInt32(122448) <> 0)
                SlotHolder013.Apply(moduleElement4, EmbeddedData.ReadInt32(122452) <> 0)
                SlotHolder013.Apply(moduleElement14, EmbeddedData.ReadInt32(122456) <> 0)
                SlotHolder013.Apply(moduleElement10, EmbeddedData.ReadInt32(122460) <> 0)
                SlotHolder013.Apply(moduleElement15, EmbeddedData.ReadInt32(122464) <> 0)
                SlotHolder013.Apply(moduleElement16, EmbeddedData.ReadInt32(122468) <> 0)
                SlotHolder013.Apply(moduleElement17, EmbeddedData.ReadInt32(122472) <> 0)
                ' Bar items 1, 2 and 3 are reset at the start of most branches. The fourth branch
                ' and the fifth and sixth branches reset item 1 but not always items 2 and 3.
                SlotHolder075.Apply(moduleBarItem1, CType(EmbeddedData.ReadInt32(122476), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem2, CType(EmbeddedData.ReadInt32(122480), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem3, CType(EmbeddedData.ReadInt32(122484), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem9, CType(EmbeddedData.ReadInt32(122488), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem12, CType(EmbeddedData.ReadInt32(122492), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem13, CType(EmbeddedData.ReadInt32(122496), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem14, CType(EmbeddedData.ReadInt32(122500), BarItemVisibility))
            ElseIf SharedHolder048.Compare(selected, ResourceStrings2.GetString2(384074), EmbeddedData.ReadInt32(122504) <> 0) = EmbeddedData.ReadInt32(122508) Then
                ' The stored values for this branch start at their own offsets, so this branch can
                ' give moduleElement12 a different value from the first branch.
                SlotHolder013.Apply(moduleElement12, EmbeddedData.ReadInt32(122512) <> 0)
                SlotHolder013.Apply(moduleElement13, EmbeddedData.ReadInt32(122516) <> 0)
                SlotHolder013.Apply(moduleElement8, EmbeddedData.ReadInt32(122520) <> 0)
                SlotHolder013.Apply(moduleElement6, EmbeddedData.ReadInt32(122524) <> 0)
                SlotHolder013.Apply(moduleElement7, EmbeddedData.ReadInt32(122528) <> 0)
                SlotHolder013.Apply(moduleElement4, EmbeddedData.ReadInt32(122532) <> 0)
                SlotHolder013.Apply(moduleElement15, EmbeddedData.ReadInt32(122536) <> 0)
                SlotHolder013.Apply(moduleElement16, EmbeddedData.ReadInt32(122540) <> 0)
                SlotHolder075.Apply(moduleBarItem1, CType(EmbeddedData.ReadInt32(122544), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem2, CType(EmbeddedData.ReadInt32(122548), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem3, CType(EmbeddedData.ReadInt32(122552), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem5, CType(EmbeddedData.ReadInt32(122556), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem7, CType(EmbeddedData.ReadInt32(122560), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem9, CType(EmbeddedData.ReadInt32(122564), BarItemVisibility))
            ElseIf SharedHolder048.Compare(selected, ResourceStrings2.GetString2(384121), EmbeddedData.ReadInt32(122568) <> 0) = EmbeddedData.ReadInt32(122572) Then
                SlotHolder013.Apply(moduleElement12, EmbeddedData.ReadInt32(122576) <> 0)
                SlotHolder013.Apply(moduleElement13, EmbeddedData.ReadInt32(122580) <> 0)
                SlotHolder013.Apply(moduleElement5, EmbeddedData.ReadInt32(122584) <> 0)
                SlotHolder013.Apply(moduleElement3, EmbeddedData.ReadInt32(122588) <> 0)
                SlotHolder013.Apply(moduleElement6, EmbeddedData.ReadInt32(122592) <> 0)
                SlotHolder013.Apply(moduleElement9, EmbeddedData.ReadInt32(122596) <> 0)
                SlotHolder013.Apply(moduleElement1, EmbeddedData.ReadInt32(122600) <> 0)
                SlotHolder013.Apply(moduleElement2, EmbeddedData.ReadInt32(122604) <> 0)
                SlotHolder013.Apply(moduleElement7, EmbeddedData.ReadInt32(122608) <> 0)
                SlotHolder013.Apply(moduleElement4, EmbeddedData.ReadInt32(122612) <> 0)
                SlotHolder013.Apply(moduleElement14, EmbeddedData.ReadInt32(122616) <> 0)
                SlotHolder013.Apply(moduleElement10, EmbeddedData.ReadInt32(122620) <> 0)
                SlotHolder013.Apply(moduleElement15, EmbeddedData.ReadInt32(122624) <> 0)
                SlotHolder013.Apply(moduleElement16, EmbeddedData.ReadInt32(122628) <> 0)
                SlotHolder013.Apply(moduleElement17, EmbeddedData.ReadInt32(122632) <> 0)
                SlotHolder075.Apply(moduleBarItem1, CType(EmbeddedData.ReadInt32(122636), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem2, CType(EmbeddedData.ReadInt32(122640), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem3, CType(EmbeddedData.ReadInt32(122644), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem4, CType(EmbeddedData.ReadInt32(122648), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem5, CType(EmbeddedData.ReadInt32(122652), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem6, CType(EmbeddedData.ReadInt32(122656), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem8, CType(EmbeddedData.ReadInt32(122660), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem9, CType(EmbeddedData.ReadInt32(122664), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem10, CType(EmbeddedData.ReadInt32(122668), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem11, CType(EmbeddedData.ReadInt32(122672), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem12, CType(EmbeddedData.ReadInt32(122676), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem13, CType(EmbeddedData.ReadInt32(122680), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem14, CType(EmbeddedData.ReadInt32(122684), BarItemVisibility))
            ElseIf SharedHolder048.Compare(selected, ResourceStrings2.GetString2(384134), EmbeddedData.ReadInt32(122688) <> 0) = EmbeddedData.ReadInt32(122692) Then
                SlotHolder013.Apply(moduleElement4, EmbeddedData.ReadInt32(122696) <> 0)
                SlotHolder013.Apply(moduleElement5, EmbeddedData.ReadInt32(122700) <> 0)
                SlotHolder013.Apply(moduleElement15, EmbeddedData.ReadInt32(122704) <> 0)
                SlotHolder075.Apply(moduleBarItem1, CType(EmbeddedData.ReadInt32(122708), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem4, CType(EmbeddedData.ReadInt32(122712), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem9, CType(EmbeddedData.ReadInt32(122716), BarItemVisibility))
            ElseIf SharedHolder048.Compare(selected, ResourceStrings2.GetString2(384147), EmbeddedData.ReadInt32(122720) <> 0) = EmbeddedData.ReadInt32(122724) Then
                SlotHolder013.Apply(moduleElement12, EmbeddedData.ReadInt32(122728) <> 0)
                SlotHolder013.Apply(moduleElement9, EmbeddedData.ReadInt32(122732) <> 0)
                SlotHolder013.Apply(moduleElement1, EmbeddedData.ReadInt32(122736) <> 0)
                SlotHolder013.Apply(moduleElement7, EmbeddedData.ReadInt32(122740) <> 0)
                SlotHolder013.Apply(moduleElement4, EmbeddedData.ReadInt32(122744) <> 0)
                SlotHolder013.Apply(moduleElement15, EmbeddedData.ReadInt32(122748) <> 0)
                SlotHolder075.Apply(moduleBarItem1, CType(EmbeddedData.ReadInt32(122752), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem3, CType(EmbeddedData.ReadInt32(122756), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem9, CType(EmbeddedData.ReadInt32(122760), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem10, CType(EmbeddedData.ReadInt32(122764), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem11, CType(EmbeddedData.ReadInt32(122768), BarItemVisibility))
            ElseIf SharedHolder048.Compare(selected, ResourceStrings2.GetString2(384180), EmbeddedData.ReadInt32(122772) <> 0) = EmbeddedData.ReadInt32(122776) Then
                SlotHolder013.Apply(moduleElement12, EmbeddedData.ReadInt32(122780) <> 0)
                SlotHolder013.Apply(moduleElement4, EmbeddedData.ReadInt32(122784) <> 0)
                SlotHolder013.Apply(moduleElement5, EmbeddedData.ReadInt32(122788) <> 0)
                SlotHolder013.Apply(moduleElement9, EmbeddedData.ReadInt32(122792) <> 0)
                SlotHolder013.Apply(moduleElement1, EmbeddedData.ReadInt32(122796) <> 0)
                SlotHolder013.Apply(moduleElement14, EmbeddedData.ReadInt32(122800) <> 0)
                SlotHolder013.Apply(moduleElement10, EmbeddedData.ReadInt32(122804) <> 0)
                SlotHolder013.Apply(moduleElement15, EmbeddedData.ReadInt32(122808) <> 0)
                SlotHolder013.Apply(moduleElement16, EmbeddedData.ReadInt32(122812) <> 0)
                SlotHolder013.Apply(moduleElement17, EmbeddedData.ReadInt32(122816) <> 0)
                SlotHolder075.Apply(moduleBarItem1, CType(EmbeddedData.ReadInt32(122820), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem9, CType(EmbeddedData.ReadInt32(122824), BarItemVisibility))
                ' moduleBarItem4 is written after moduleBarItem9 here. The order differs from the
                ' other branches, but each item is still written only once.
                SlotHolder075.Apply(moduleBarItem4, CType(EmbeddedData.ReadInt32(122828), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem10, CType(EmbeddedData.ReadInt32(122832), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem11, CType(EmbeddedData.ReadInt32(122836), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem12, CType(EmbeddedData.ReadInt32(122840), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem13, CType(EmbeddedData.ReadInt32(122844), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem14, CType(EmbeddedData.ReadInt32(122848), BarItemVisibility))
            ElseIf SharedHolder048.Compare(selected, ResourceStrings2.GetString2(384205), EmbeddedData.ReadInt32(122852) <> 0) = EmbeddedData.ReadInt32(122856) OrElse SharedHolder048.Compare(selected, ResourceStrings2.GetString2(384270), EmbeddedData.ReadInt32(122860) <> 0) = EmbeddedData.ReadInt32(122864) OrElse SharedHolder048.Compare(selected, ResourceStrings2.GetString2(384327), EmbeddedData.ReadInt32(122868) <> 0) = EmbeddedData.ReadInt32(122872) Then
                SlotHolder013.Apply(moduleElement12, EmbeddedData.ReadInt32(122884) <> 0)
                SlotHolder013.Apply(moduleElement13, EmbeddedData.ReadInt32(122888) <> 0)
                SlotHolder013.Apply(moduleElement9, EmbeddedData.ReadInt32(122892) <> 0)
                SlotHolder013.Apply(moduleElement1, EmbeddedData.ReadInt32(122896) <> 0)
                SlotHolder013.Apply(moduleElement7, EmbeddedData.ReadInt32(122900) <> 0)
                SlotHolder013.Apply(moduleElement4, EmbeddedData.ReadInt32(122904) <> 0)
                SlotHolder013.Apply(moduleElement14, EmbeddedData.ReadInt32(122908) <> 0)
                SlotHolder013.Apply(moduleElement10, EmbeddedData.ReadInt32(122912) <> 0)
                SlotHolder013.Apply(moduleElement15, EmbeddedData.ReadInt32(122916) <> 0)
                SlotHolder013.Apply(moduleElement16, EmbeddedData.ReadInt32(122920) <> 0)
                SlotHolder013.Apply(moduleElement17, EmbeddedData.ReadInt32(122924) <> 0)
                SlotHolder075.Apply(moduleBarItem1, CType(EmbeddedData.ReadInt32(122928), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem2, CType(EmbeddedData.ReadInt32(122932), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem3, CType(EmbeddedData.ReadInt32(122936), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem9, CType(EmbeddedData.ReadInt32(122940), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem10, CType(EmbeddedData.ReadInt32(122944), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem11, CType(EmbeddedData.ReadInt32(122948), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem12, CType(EmbeddedData.ReadInt32(122952), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem13, CType(EmbeddedData.ReadInt32(122956), BarItemVisibility))
                SlotHolder075.Apply(moduleBarItem14, CType(EmbeddedData.ReadInt32(122960), BarItemVisibility))
            ElseIf SharedHolder048.Compare(selected, ResourceStrings2.GetString2(383800), EmbeddedData.ReadInt32(122964) <> 0) = EmbeddedData.ReadInt32(122968) Then
            Else
                ' The empty ElseIf just above leaves its group on the baseline with no warning.
                ' Only a name that matches none of the tests reaches this Else. The warning
                ' appears only when the Check result for selected, turned into 1 or 0, equals the stored
                ' value, so some unmatched names pass silently with the baseline.
                If If(QuartzHolder.Check(selected), 1, 0) = EmbeddedData.ReadInt32(122972) Then
                    ' The message text is built by NickelHolder.Combine from selected and a
                    ' resource string. Its MsgBoxStyle comes from a stored Int32, and
                    ' SessionSettings.Value is passed along. Nothing after this line reads the
                    ' value returned into answer, so the warning does not change which controls
                    ' are set.
                    Dim answer As MsgBoxResult = MessageBoxHelper.ShowMessage(NickelHolder.Combine(selected, ResourceStrings2.GetString2(383835)), CType(EmbeddedData.ReadInt32(122976), MsgBoxStyle), SessionSettings.Value)
                End If
            End If
            ' The permission pass runs after the If chain for every name, including the empty
            ' branch and the Else. Each bar item gets the result of ExportContext.IsAllowed for a
            ' stored ButtonKind and IconKind pair. None of these inputs involves selected, so this
            ' pass sets the same states for every role group.
            EasingCurves.Apply(moduleBarItem1, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(122980), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(122984), ExportContext.IconKind)))
            EasingCurves.Apply(moduleBarItem2, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(122988), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(122992), ExportContext.IconKind)))
            EasingCurves.Apply(moduleBarItem3, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(122996), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123000), ExportContext.IconKind)))
            EasingCurves.Apply(moduleBarItem4, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123004), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123008), ExportContext.IconKind)))
            EasingCurves.Apply(moduleBarItem5, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123012), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123016), ExportContext.IconKind)))
            EasingCurves.Apply(moduleBarItem6, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123020), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123024), ExportContext.IconKind)))
            EasingCurves.Apply(moduleBarItem7, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123028), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123032), ExportContext.IconKind)))
            ' Bar items follow the same pattern, one IsAllowed call each with its own pair of
            ' stored kinds. Adding a bar item means adding it to the baseline, to any branch that
            ' should change it, and here.
            EasingCurves.Apply(moduleBarItem8, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123036), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123040), ExportContext.IconKind)))
            EasingCurves.Apply(moduleBarItem9, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123044), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123048), ExportContext.IconKind)))
            EasingCurves.Apply(moduleBarItem10, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123052), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123056), ExportContext.IconKind)))
            EasingCurves.Apply(moduleBarItem11, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123060), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123064), ExportContext.IconKind)))
            EasingCurves.Apply(moduleBarItem12, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123068), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123072), ExportContext.IconKind)))
            EasingCurves.Apply(moduleBarItem13, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123076), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123080), ExportContext.IconKind)))
            EasingCurves.Apply(moduleBarItem14, ExportContext.IsAllowed(CType(EmbeddedData.ReadInt32(123084), ExportContext.ButtonKind), CType(EmbeddedData.ReadInt32(123088), ExportContext.IconKind)))
        Catch ex As Exception
            ' The exception is handed to ErrorReporter.HandleFormError together with this form and
            ' the name that was being applied. That means the report can name the role group that
            ' failed.
            ErrorReporter.HandleFormError(ex, Me, selected)
            ' A plain Throw rethrows the same exception with its original stack trace, so the
            ' caller still sees the failure after it has been reported.
            Throw
        End Try
    End Sub
End Class
