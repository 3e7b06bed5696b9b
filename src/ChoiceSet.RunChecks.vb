' Runs a fixed chain of checks in order and reports whether the caller may go on. The first check
' calls CommandKind.RecordExists, and each later one calls ExecuteAction with a kind, strings and
' flags all read from StringTable and EmbeddedData. The first check whose result matches its
' stored expected value shows a message box and ends the function, so the checks after it never
' run. If none match, two more actions run, then AppStartup.ExecuteCommand runs twice, and the
' count from the second call, compared with a stored threshold, picks the result. Any exception
' shows its message and yields False.
Partial Public NotInheritable Class ChoiceSet

    ''' <summary>
    ''' Shared and without parameters, so every input comes from StringTable, EmbeddedData,
    ''' AppResources and SessionSettings. SessionSettings.Value is passed as the title argument of
    ''' every message box shown here.
    ''' </summary>
    Private Shared Function RunChecks() As Boolean
        Try
            ' If(..., 1, 0) turns the Boolean result into 1 or 0 so it can be compared with an
            ' integer read from EmbeddedData. For example, if that integer is 0, the branch fires
            ' when RecordExists returns False. If it is 1, the branch fires on True. Any other
            ' stored value would keep the branch from ever firing.
            If If(CommandKind.RecordExists(TypeHolder78.Replace(DocumentFormatEnum.Standard, StringTable.GetString2(200947), StringTable.GetString2(15073)), CType(EmbeddedData.ReadInt32(157304), CommandKind.ImportMode), StringTable.GetString2(693533), AppResources.ViewInsaat, StringTable.GetString2(295922), EmbeddedData.ReadInt32(157308) <> 0, EmbeddedData.ReadInt32(157312) <> 0), 1, 0) = EmbeddedData.ReadInt32(157316) Then
                Dim xTmB = MsgBox(StringTable.GetString2(623305), CType(EmbeddedData.ReadInt32(157320), MsgBoxStyle), SessionSettings.Value)
                ' Exit Function here returns the Boolean default, False. Every other early exit
                ' instead returns a value read from EmbeddedData.
                Exit Function
            End If
            ' Each ExecuteAction check below has the same shape: an ActionKind, two to four
            ' strings, two flags, a DbConnection, the same StringTable.GetString2(20649) string as
            ' the ninth argument, and two more flags. The flags are nonzero tests on stored
            ' integers, so a stored 0 passes False and anything else passes True.
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157324), ActionKind), StringTable.GetString2(200765), StringTable.GetString2(693554), "", "", EmbeddedData.ReadInt32(157328) <> 0, EmbeddedData.ReadInt32(157332) <> 0, CType(EmbeddedData.ReadInt32(157336), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157340) <> 0, EmbeddedData.ReadInt32(157344) <> 0), 1, 0) = EmbeddedData.ReadInt32(157348) Then
                Dim xTmB = MsgBox(StringTable.GetString2(693587), CType(EmbeddedData.ReadInt32(157352), MsgBoxStyle), SessionSettings.Value)
                ' The return value is decoded the same way as the flags: a stored 7 gives True and
                ' a stored 0 gives False. An early exit can therefore report either success or
                ' failure, depending on the data.
                Return EmbeddedData.ReadInt32(157356) <> 0
            End If
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157360), ActionKind), StringTable.GetString2(424789), StringTable.GetString2(693636), "", "", EmbeddedData.ReadInt32(157364) <> 0, EmbeddedData.ReadInt32(157368) <> 0, CType(EmbeddedData.ReadInt32(157372), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157376) <> 0, EmbeddedData.ReadInt32(157380) <> 0), 1, 0) = EmbeddedData.ReadInt32(157384) Then
                ' The message box result is discarded here rather than kept in xTmB, which does
                ' not change what the function returns.
                MsgBox(StringTable.GetString2(693657), CType(EmbeddedData.ReadInt32(157388), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(157392) <> 0
            End If
            ' This check and the next two share their second argument and differ only in the
            ' third. Their order decides which message the user sees when more than one would
            ' match.
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157396), ActionKind), StringTable.GetString2(323752), StringTable.GetString2(693702), "", "", EmbeddedData.ReadInt32(157400) <> 0, EmbeddedData.ReadInt32(157404) <> 0, CType(EmbeddedData.ReadInt32(157408), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157412) <> 0, EmbeddedData.ReadInt32(157416) <> 0), 1, 0) = EmbeddedData.ReadInt32(157420) Then
                Dim xTmB = MsgBox(StringTable.GetString2(693733), CType(EmbeddedData.ReadInt32(157424), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(157428) <> 0
            End If
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157432), ActionKind), StringTable.GetString2(323752), StringTable.GetString2(693782), "", "", EmbeddedData.ReadInt32(157436) <> 0, EmbeddedData.ReadInt32(157440) <> 0, CType(EmbeddedData.ReadInt32(157444), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157448) <> 0, EmbeddedData.ReadInt32(157452) <> 0), 1, 0) = EmbeddedData.ReadInt32(157456) Then
                Dim xTmB = MsgBox(StringTable.GetString2(693809), CType(EmbeddedData.ReadInt32(157460), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(157464) <> 0
            End If
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157468), ActionKind), StringTable.GetString2(323752), StringTable.GetString2(693858), "", "", EmbeddedData.ReadInt32(157472) <> 0, EmbeddedData.ReadInt32(157476) <> 0, CType(EmbeddedData.ReadInt32(157480), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157484) <> 0, EmbeddedData.ReadInt32(157488) <> 0), 1, 0) = EmbeddedData.ReadInt32(157492) Then
                MsgBox(StringTable.GetString2(693865), CType(EmbeddedData.ReadInt32(157496), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(157500) <> 0
            End If
            ' Unlike the checks above, this call passes a non-empty fourth string argument.
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157504), ActionKind), StringTable.GetString2(323752), StringTable.GetString2(693910), StringTable.GetString2(693927), "", EmbeddedData.ReadInt32(157508) <> 0, EmbeddedData.ReadInt32(157512) <> 0, CType(EmbeddedData.ReadInt32(157516), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157520) <> 0, EmbeddedData.ReadInt32(157524) <> 0), 1, 0) = EmbeddedData.ReadInt32(157528) Then
                Dim xTmB = MsgBox(StringTable.GetString2(693936), CType(EmbeddedData.ReadInt32(157532), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(157536) <> 0
            End If
            ' This check passes both the fourth and the fifth string. It uses the same pair that
            ' the unconditional call after the chain passes.
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157540), ActionKind), StringTable.GetString2(323752), StringTable.GetString2(693981), StringTable.GetString2(533643), StringTable.GetString2(21255), EmbeddedData.ReadInt32(157544) <> 0, EmbeddedData.ReadInt32(157548) <> 0, CType(EmbeddedData.ReadInt32(157552), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157556) <> 0, EmbeddedData.ReadInt32(157560) <> 0), 1, 0) = EmbeddedData.ReadInt32(157564) Then
                Dim xTmB = MsgBox(StringTable.GetString2(694018), CType(EmbeddedData.ReadInt32(157568), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(157572) <> 0
            End If
            ' This check and the next share their second and fourth arguments and differ only in
            ' the third string.
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157576), ActionKind), StringTable.GetString2(694063), StringTable.GetString2(272946), StringTable.GetString2(535474), "", EmbeddedData.ReadInt32(157580) <> 0, EmbeddedData.ReadInt32(157584) <> 0, CType(EmbeddedData.ReadInt32(157588), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157592) <> 0, EmbeddedData.ReadInt32(157596) <> 0), 1, 0) = EmbeddedData.ReadInt32(157600) Then
                Dim xTmB = MsgBox(StringTable.GetString2(694094), CType(EmbeddedData.ReadInt32(157604), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(157608) <> 0
            End If
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157612), ActionKind), StringTable.GetString2(694063), StringTable.GetString2(272907), StringTable.GetString2(535474), "", EmbeddedData.ReadInt32(157616) <> 0, EmbeddedData.ReadInt32(157620) <> 0, CType(EmbeddedData.ReadInt32(157624), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157628) <> 0, EmbeddedData.ReadInt32(157632) <> 0), 1, 0) = EmbeddedData.ReadInt32(157636) Then
                Dim xTmB = MsgBox(StringTable.GetString2(694143), CType(EmbeddedData.ReadInt32(157640), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(157644) <> 0
            End If
            ' This check and the next show the same message text, so the user cannot tell from the
            ' message which of the two matched.
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157648), ActionKind), StringTable.GetString2(131790), StringTable.GetString2(694192), "", "", EmbeddedData.ReadInt32(157652) <> 0, EmbeddedData.ReadInt32(157656) <> 0, CType(EmbeddedData.ReadInt32(157660), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157664) <> 0, EmbeddedData.ReadInt32(157668) <> 0), 1, 0) = EmbeddedData.ReadInt32(157672) Then
                Dim xTmB = MsgBox(StringTable.GetString2(694245), CType(EmbeddedData.ReadInt32(157676), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(157680) <> 0
            End If
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157684), ActionKind), StringTable.GetString2(131790), StringTable.GetString2(48465), "", "", EmbeddedData.ReadInt32(157688) <> 0, EmbeddedData.ReadInt32(157692) <> 0, CType(EmbeddedData.ReadInt32(157696), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157700) <> 0, EmbeddedData.ReadInt32(157704) <> 0), 1, 0) = EmbeddedData.ReadInt32(157708) Then
                Dim xTmB = MsgBox(StringTable.GetString2(694245), CType(EmbeddedData.ReadInt32(157712), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(157716) <> 0
            End If
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157720), ActionKind), StringTable.GetString2(501717), StringTable.GetString2(694294), "", "", EmbeddedData.ReadInt32(157724) <> 0, EmbeddedData.ReadInt32(157728) <> 0, CType(EmbeddedData.ReadInt32(157732), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157736) <> 0, EmbeddedData.ReadInt32(157740) <> 0), 1, 0) = EmbeddedData.ReadInt32(157744) Then
                Dim xTmB = MsgBox(StringTable.GetString2(694329), CType(EmbeddedData.ReadInt32(157748), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(157752) <> 0
            End If
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157756), ActionKind), StringTable.GetString2(694378), StringTable.GetString2(694403), "", "", EmbeddedData.ReadInt32(157760) <> 0, EmbeddedData.ReadInt32(157764) <> 0, CType(EmbeddedData.ReadInt32(157768), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157772) <> 0, EmbeddedData.ReadInt32(157776) <> 0), 1, 0) = EmbeddedData.ReadInt32(157780) Then
                MsgBox(StringTable.GetString2(694424), CType(EmbeddedData.ReadInt32(157784), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(157788) <> 0
            End If
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157792), ActionKind), StringTable.GetString2(501667), StringTable.GetString2(694469), StringTable.GetString2(694486), "", EmbeddedData.ReadInt32(157796) <> 0, EmbeddedData.ReadInt32(157800) <> 0, CType(EmbeddedData.ReadInt32(157804), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157808) <> 0, EmbeddedData.ReadInt32(157812) <> 0), 1, 0) = EmbeddedData.ReadInt32(157816) Then
                MsgBox(StringTable.GetString2(694509), CType(EmbeddedData.ReadInt32(157820), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(157824) <> 0
            End If

            ' The last two checks follow the same pattern. Adding a check means reserving a new
            ' run of EmbeddedData offsets for its kind, flags, expected value, message style and
            ' return value.
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157828), ActionKind), StringTable.GetString2(694558), StringTable.GetString2(113455), "", "", EmbeddedData.ReadInt32(157832) <> 0, EmbeddedData.ReadInt32(157836) <> 0, CType(EmbeddedData.ReadInt32(157840), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157844) <> 0, EmbeddedData.ReadInt32(157848) <> 0), 1, 0) = EmbeddedData.ReadInt32(157852) Then
                Dim xTmB = MsgBox(StringTable.GetString2(694583), CType(EmbeddedData.ReadInt32(157856), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(157860) <> 0
            End If
            If If(ExecuteAction(CType(EmbeddedData.ReadInt32(157864), ActionKind), StringTable.GetString2(694632), StringTable.GetString2(21246), "", "", EmbeddedData.ReadInt32(157868) <> 0, EmbeddedData.ReadInt32(157872) <> 0, CType(EmbeddedData.ReadInt32(157876), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157880) <> 0, EmbeddedData.ReadInt32(157884) <> 0), 1, 0) = EmbeddedData.ReadInt32(157888) Then
                Dim xTmB = MsgBox(StringTable.GetString2(694669), CType(EmbeddedData.ReadInt32(157892), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(157896) <> 0
            End If

            ' Execution reaches this point only when no earlier check matched. The two calls here
            ' run unconditionally and in this order, and neither ends the function whatever it
            ' returns.
            Dim xKontrol As Boolean = ExecuteAction(CType(EmbeddedData.ReadInt32(157900), ActionKind), StringTable.GetString2(1595), StringTable.GetString2(694714), "", "", EmbeddedData.ReadInt32(157904) <> 0, EmbeddedData.ReadInt32(157908) <> 0, CType(EmbeddedData.ReadInt32(157912), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157916) <> 0, EmbeddedData.ReadInt32(157920) <> 0)
            ExecuteAction(CType(EmbeddedData.ReadInt32(157924), ActionKind), StringTable.GetString2(1595), StringTable.GetString2(694729), StringTable.GetString2(533643), StringTable.GetString2(21255), EmbeddedData.ReadInt32(157928) <> 0, EmbeddedData.ReadInt32(157932) <> 0, CType(EmbeddedData.ReadInt32(157936), CommandKind.DbConnection), StringTable.GetString2(20649), EmbeddedData.ReadInt32(157940) <> 0, EmbeddedData.ReadInt32(157944) <> 0)
            ' This first ExecuteCommand passes a command string, an empty final string and
            ' DefaultOptions.Value. The count it returns is overwritten by the second call before
            ' xMi is compared, so only its side effects matter.
            Dim xMi As Integer = AppStartup.ExecuteCommand(StringTable.GetString2(694796), CType(EmbeddedData.ReadInt32(157948), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(157952), "", Nothing, "", DefaultOptions.Value)
            ' The array length comes from EmbeddedData, and the next two lines fill slots at
            ' indices that also come from data. Both indices must be below that length. Otherwise
            ' an IndexOutOfRangeException is thrown and handled by the Catch block, which shows it
            ' and returns False.
            Dim xSatirOzellikleri As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(157956))
            xSatirOzellikleri(EmbeddedData.ReadInt32(157960)) = StringTable.GetString2(695062)
            xSatirOzellikleri(EmbeddedData.ReadInt32(157964)) = StringTable.GetString2(695410)
            ' This second call leaves the first string empty, passes a StringTable string in the
            ' seventh position and supplies the filled array where the first call supplied
            ' DefaultOptions.Value. Its count alone decides the result below.
            xMi = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(157968), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(157972), "", Nothing, StringTable.GetString2(696144), xSatirOzellikleri)
            ' This is a strict less-than comparison against a stored threshold. For example, with
            ' a threshold of 1, a count of 0 takes this branch and a count of 1 or more falls
            ' through to the final return.
            If xMi < EmbeddedData.ReadInt32(157976) Then
                Return EmbeddedData.ReadInt32(157980) <> 0
            End If
            ' Execution reaches this return only when every check passed and the second command's
            ' count met the threshold.
            Return EmbeddedData.ReadInt32(157984) <> 0
        Catch ex As Exception
            ' The Try covers every data read, check and command, so a failure anywhere lands here.
            ' After the message, control falls out of the Try block with no Return, so the
            ' function yields False.
            MsgBox(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Function


End Class
