Imports App.Forms
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors
Imports System.Timers
Imports DevExpress.XtraVerticalGrid

Namespace Global.A
Partial Public NotInheritable Class SettingsForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Applies every setting key listed in keyList. A key gets the value stored in the settings
    ''' table when enough rows match, otherwise a built-in default from the Select Case. Unknown
    ''' keys may show a warning. Any exception is logged with the method's state and rethrown.
    ''' </summary>
    Private Sub LoadSettings(ByVal keyList As String)
        ' Every local starts as Nothing so the Catch can hand all of them to the logger whichever
        ' step failed. Locals for steps that were never reached are logged as Nothing.
        Dim ar As String() = Nothing
        Dim dt As DataTable = Nothing
        Dim dos As String = Nothing
        Dim drF As DataRow() = Nothing
        Dim dr As DataRow = Nothing
        Dim addParametrecustomAlt As String = Nothing
        Try
            dt = Database.GetTable(TextStore.Read(301293), CType(NumberStore.Read(54436), SettingTools.TableKind), "", NumberStore.Read(54440))

            ' These calls run on dt before the key loop, so anything they change in dt is already
            ' visible to the Select lookups below. Moving them after the loop would change which
            ' keys count as stored.
            addParametre(dt, TextStore.Read(301423), TextStore.Read(301448))
            ' This key and the one in the next call share one default entry, so changing the text
            ' behind TextStore.Read(301524) changes both. Several other keys below also share a
            ' default.
            addParametre(dt, TextStore.Read(301475), TextStore.Read(301524))
            addParametre(dt, TextStore.Read(301553), TextStore.Read(301524))
            addParametre(dt, TextStore.Read(301574), TextStore.Read(301593))
            addParametre(dt, TextStore.Read(301612), TextStore.Read(301637))
            addParametre(dt, TextStore.Read(301664), TextStore.Read(301701))
            addParametre(dt, TextStore.Read(301734), TextStore.Read(301775))
            addParametre(dt, TextStore.Read(301816), TextStore.Read(301839))
            addParametre(dt, TextStore.Read(301862), TextStore.Read(301897))
            addParametre(dt, TextStore.Read(301926), TextStore.Read(301967))
            addParametre(dt, TextStore.Read(302020), TextStore.Read(302035))
            addParametre(dt, TextStore.Read(302050), TextStore.Read(302061))
            addParametre(dt, TextStore.Read(302072), TextStore.Read(302089))
            addParametre(dt, TextStore.Read(302106), TextStore.Read(302139))
            addParametre(dt, TextStore.Read(302166), TextStore.Read(302139))
            addParametre(dt, TextStore.Read(302193), TextStore.Read(302238))
            addParametre(dt, TextStore.Read(302253), TextStore.Read(302266))
            addParametre(dt, TextStore.Read(302285), TextStore.Read(302314))
            addParametre(dt, TextStore.Read(302343), TextStore.Read(302384))
            addParametre(dt, TextStore.Read(302409), TextStore.Read(302442))
            addParametre(dt, TextStore.Read(302465), TextStore.Read(302488))
            addParametre(dt, TextStore.Read(302523), TextStore.Read(302554))
            addParametre(dt, TextStore.Read(302589), TextStore.Read(302648))
            addParametre(dt, TextStore.Read(302693), TextStore.Read(302720))
            addParametre(dt, TextStore.Read(302747), TextStore.Read(302786))
            addParametre(dt, TextStore.Read(302827), TextStore.Read(302827))
            addParametre(dt, TextStore.Read(302856), TextStore.Read(302897))
            addParametre(dt, TextStore.Read(302932), TextStore.Read(302979))
            addParametre(dt, TextStore.Read(303024), TextStore.Read(303067))
            addParametre(dt, TextStore.Read(303110), TextStore.Read(303137))
            addParametre(dt, TextStore.Read(303164), TextStore.Read(303201))
            addParametre(dt, TextStore.Read(303238), TextStore.Read(303238))
            addParametre(dt, TextStore.Read(303247), TextStore.Read(303247))
            addParametre(dt, TextStore.Read(303254), TextStore.Read(303254))
            addParametre(dt, TextStore.Read(303261), TextStore.Read(303290))
            addParametre(dt, TextStore.Read(303319), TextStore.Read(303350))
            addParametre(dt, TextStore.Read(303367), TextStore.Read(303384))
            addParametre(dt, TextStore.Read(303407), TextStore.Read(303438))
            addParametre(dt, TextStore.Read(303467), TextStore.Read(303467))
            addParametre(dt, TextStore.Read(303498), TextStore.Read(303521))
            addParametre(dt, TextStore.Read(303544), TextStore.Read(303561))
            addParametre(dt, TextStore.Read(303598), TextStore.Read(303631))
            addParametre(dt, TextStore.Read(303668), TextStore.Read(303707))
            addParametre(dt, TextStore.Read(303734), TextStore.Read(303765))
            addParametre(dt, TextStore.Read(303796), TextStore.Read(303831))
            addParametre(dt, TextStore.Read(303866), TextStore.Read(303905))
            addParametre(dt, TextStore.Read(303938), TextStore.Read(303991))
            addParametre(dt, TextStore.Read(304040), TextStore.Read(304095))
            addParametre(dt, TextStore.Read(304124), TextStore.Read(304151))
            addParametre(dt, TextStore.Read(304192), TextStore.Read(304231))
            addParametre(dt, TextStore.Read(304272), TextStore.Read(304315))
            addParametre(dt, TextStore.Read(304354), TextStore.Read(304397))
            addParametre(dt, TextStore.Read(304436), TextStore.Read(304481))
            addParametre(dt, TextStore.Read(304522), TextStore.Read(304571))
            addParametre(dt, TextStore.Read(304616), TextStore.Read(304655))
            addParametre(dt, TextStore.Read(304690), TextStore.Read(304731))
            addParametre(dt, TextStore.Read(304768), TextStore.Read(304811))
            addParametre(dt, TextStore.Read(304858), TextStore.Read(304913))
            addParametre(dt, TextStore.Read(304962), TextStore.Read(305019))
            addParametre(dt, TextStore.Read(305072), TextStore.Read(305135))
            addParametre(dt, TextStore.Read(305178), TextStore.Read(305245))
            addParametre(dt, TextStore.Read(305290), TextStore.Read(305335))
            addParametre(dt, TextStore.Read(305378), TextStore.Read(305423))
            addParametre(dt, TextStore.Read(305462), TextStore.Read(305509))
            addParametre(dt, TextStore.Read(305542), TextStore.Read(305607))
            addParametre(dt, TextStore.Read(305654), TextStore.Read(305699))
            addParametre(dt, TextStore.Read(305738), TextStore.Read(305789))
            addParametre(dt, TextStore.Read(305836), TextStore.Read(305885))
            addParametre(dt, TextStore.Read(305928), TextStore.Read(305965))
            addParametre(dt, TextStore.Read(306002), TextStore.Read(306057))
            addParametre(dt, TextStore.Read(306108), TextStore.Read(306057))
            addParametre(dt, TextStore.Read(306163), TextStore.Read(306208))
            addParametre(dt, TextStore.Read(306247), TextStore.Read(306280))
            addParametre(dt, TextStore.Read(306313), TextStore.Read(306364))
            addParametre(dt, TextStore.Read(306411), TextStore.Read(306454))
            addParametre(dt, TextStore.Read(306501), TextStore.Read(306536))
            addParametre(dt, TextStore.Read(306577), TextStore.Read(306632))
            addParametre(dt, TextStore.Read(306687), TextStore.Read(306632))
            addParametre(dt, TextStore.Read(306740), TextStore.Read(306775))
            addParametre(dt, TextStore.Read(306822), TextStore.Read(306851))
            addParametre(dt, TextStore.Read(306892), TextStore.Read(306937))
            addParametre(dt, TextStore.Read(306992), TextStore.Read(306937))
            addParametre(dt, TextStore.Read(307039), TextStore.Read(306775))
            addParametre(dt, TextStore.Read(307082), TextStore.Read(307111))
            addParametre(dt, TextStore.Read(307152), TextStore.Read(307201))
            addParametre(dt, TextStore.Read(307256), TextStore.Read(307291))
            addParametre(dt, TextStore.Read(307326), TextStore.Read(307381))
            addParametre(dt, TextStore.Read(301612), TextStore.Read(301637))

            ' If SplitKeys returns Nothing, no key is applied, but the addParametre calls above
            ' have already run on dt.
            ar = SettingTools.SplitKeys(keyList)
            If Not IsNothing(ar) Then
                ' dos, drF and dr are reused for every key. After an exception, the logged values
                ' belong to the key that was being processed when it happened.
                For Each dos In ar
                    ' Keys at or above this length are skipped with no default and no warning. Len
                    ' returns 0 for Nothing, so a Nothing entry from SplitKeys passes this test.
                    If Len(dos) < NumberStore.Read(54448) Then
                        ' DataTable.Select returns an empty array, not Nothing, when no row
                        ' matches, so drF.Length can be read without a null check.
                        drF = dt.Select(TextStore.Read(307436) & dos & TextStore.Read(35428))
                        ' Stored rows are used only when the number of matches is above this
                        ' threshold. At or below it, the built-in defaults in the Select Case
                        ' apply instead, even if some rows did match.
                        If drF.Length > NumberStore.Read(54452) Then
                            ' Each matching row is applied in turn. A key stored in several rows
                            ' calls addParametrecustom once per row, in the order Select returned
                            ' them.
                            For Each dr In drF
                                ' CStr throws InvalidCastException on a DBNull cell. A stored row
                                ' with a null value column therefore ends the whole load: the
                                ' Catch logs the exception and rethrows it, and keys after this
                                ' one are not applied.
                                addParametrecustomAlt = CStr(dr(TextStore.Read(9196)))
                                addParametrecustom(dos, addParametrecustomAlt)
                            Next
                        Else
                            ' Select Case runs only the first Case whose list contains dos. When a
                            ' key appears in more than one Case, the earlier Case supplies its
                            ' default and the later one never runs. Moving cases up or down can
                            ' therefore change which default a key receives.
                            Select Case dos
                                Case TextStore.Read(307453)
                                    addParametrecustom(dos, TextStore.Read(307484))
                                Case TextStore.Read(307531)
                                    addParametrecustom(dos, TextStore.Read(307582))
                                Case TextStore.Read(307635)
                                    addParametrecustom(dos, TextStore.Read(307684))
                                Case TextStore.Read(307747)
                                    addParametrecustom(dos, TextStore.Read(307800))
                                Case TextStore.Read(307863)
                                    addParametrecustom(dos, TextStore.Read(307896))
                                Case TextStore.Read(307945)
                                    addParametrecustom(dos, TextStore.Read(307998))
                                Case TextStore.Read(308053)
                                    addParametrecustom(dos, TextStore.Read(308104))
                                Case TextStore.Read(308169)
                                    addParametrecustom(dos, TextStore.Read(308224))
                                Case TextStore.Read(308289)
                                    addParametrecustom(dos, TextStore.Read(308322))
                                Case TextStore.Read(308371)
                                    addParametrecustom(dos, TextStore.Read(308424))
                                Case TextStore.Read(308479)
                                    addParametrecustom(dos, TextStore.Read(308530))
                                Case TextStore.Read(308595)
                                    addParametrecustom(dos, TextStore.Read(308650))
                                Case TextStore.Read(308715)
                                    addParametrecustom(dos, TextStore.Read(308752))
                                Case TextStore.Read(308805)
                                    addParametrecustom(dos, TextStore.Read(308862))
                                Case TextStore.Read(308921)
                                    addParametrecustom(dos, TextStore.Read(308976))
                                Case TextStore.Read(309045)
                                    addParametrecustom(dos, TextStore.Read(309104))
                                ' Both keys in this list fall through to the same default. Adding
                                ' a key to the list gives it that default without a separate Case.
                                Case TextStore.Read(309173), TextStore.Read(309214)
                                    addParametrecustom(dos, TextStore.Read(309247))
                                Case TextStore.Read(309302)
                                    addParametrecustom(dos, TextStore.Read(309363))
                                Case TextStore.Read(309424)
                                    addParametrecustom(dos, TextStore.Read(309483))
                                Case TextStore.Read(309554), TextStore.Read(309617)
                                    addParametrecustom(dos, TextStore.Read(309672))
                                Case TextStore.Read(309743)
                                    addParametrecustom(dos, TextStore.Read(309782))
                                Case TextStore.Read(309807)
                                    addParametrecustom(dos, TextStore.Read(309866))
                                Case TextStore.Read(309897)
                                    addParametrecustom(dos, TextStore.Read(309954))
                                Case TextStore.Read(309995)
                                    addParametrecustom(dos, TextStore.Read(309782))
                                Case TextStore.Read(310034)
                                    addParametrecustom(dos, TextStore.Read(309866))
                                Case TextStore.Read(310093)
                                    addParametrecustom(dos, TextStore.Read(309954))
                                Case TextStore.Read(310150)
                                    addParametrecustom(dos, TextStore.Read(309782))
                                Case TextStore.Read(310189)
                                    addParametrecustom(dos, TextStore.Read(309866))
                                Case TextStore.Read(310248)
                                    addParametrecustom(dos, TextStore.Read(309954))
                                Case TextStore.Read(310305)
                                    addParametrecustom(dos, TextStore.Read(310344))
                                Case TextStore.Read(310369)
                                    addParametrecustom(dos, TextStore.Read(310428))
                                Case TextStore.Read(310459)
                                    addParametrecustom(dos, TextStore.Read(310516))
                                Case TextStore.Read(310557)
                                    addParametrecustom(dos, TextStore.Read(310600))
                                Case TextStore.Read(310629)
                                    addParametrecustom(dos, TextStore.Read(310692))
                                Case TextStore.Read(310727)
                                    addParametrecustom(dos, TextStore.Read(310788))
                                Case TextStore.Read(310833)
                                    addParametrecustom(dos, TextStore.Read(273678))
                                Case TextStore.Read(310878)
                                    addParametrecustom(dos, TextStore.Read(310921))
                                Case TextStore.Read(310932)
                                    ' An empty string is passed here, not Nothing, so these keys
                                    ' receive an explicitly empty value as their default.
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(310979)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(311022)
                                    addParametrecustom(dos, TextStore.Read(311069))
                                Case TextStore.Read(311130)
                                    addParametrecustom(dos, TextStore.Read(311175))
                                Case TextStore.Read(311198)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(311247)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(311292)
                                    addParametrecustom(dos, TextStore.Read(311339))
                                Case TextStore.Read(311400)
                                    addParametrecustom(dos, TextStore.Read(311445))
                                Case TextStore.Read(311468)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(311517)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(311562)
                                    addParametrecustom(dos, TextStore.Read(273820))
                                Case TextStore.Read(311613)
                                    addParametrecustom(dos, TextStore.Read(311662))
                                Case TextStore.Read(311689)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(311742)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(311791)
                                    addParametrecustom(dos, TextStore.Read(273990))
                                Case TextStore.Read(311846)
                                    addParametrecustom(dos, TextStore.Read(311175))
                                Case TextStore.Read(311899)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(311956)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(312009)
                                    addParametrecustom(dos, TextStore.Read(312062))
                                Case TextStore.Read(312107)
                                    addParametrecustom(dos, TextStore.Read(311175))
                                Case TextStore.Read(312158)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(312213)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(312266)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(312317)
                                    addParametrecustom(dos, TextStore.Read(312062))
                                Case TextStore.Read(312370)
                                    addParametrecustom(dos, TextStore.Read(311175))
                                Case TextStore.Read(312421)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(312476)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(312529)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(312580)
                                    addParametrecustom(dos, TextStore.Read(312062))
                                Case TextStore.Read(312633)
                                    addParametrecustom(dos, TextStore.Read(311175))
                                Case TextStore.Read(312684)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(312739)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(312792)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(312843)
                                    addParametrecustom(dos, TextStore.Read(312896))
                                Case TextStore.Read(312941)
                                    addParametrecustom(dos, TextStore.Read(311445))
                                Case TextStore.Read(312992)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(313047)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(313100)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(313151)
                                    addParametrecustom(dos, TextStore.Read(313208))
                                Case TextStore.Read(313259)
                                    addParametrecustom(dos, TextStore.Read(311662))
                                Case TextStore.Read(313314)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(313373)
                                    addParametrecustom(dos, "")
                                Case TextStore.Read(313430)
                                    addParametrecustom(dos, TextStore.Read(313459))
                                Case TextStore.Read(313488)
                                    addParametrecustom(dos, TextStore.Read(313517))
                                Case TextStore.Read(313544)
                                    addParametrecustom(dos, TextStore.Read(313573))
                                Case TextStore.Read(313606)
                                    addParametrecustom(dos, TextStore.Read(313631))
                                Case TextStore.Read(313662)
                                    addParametrecustom(dos, TextStore.Read(313662))
                                Case TextStore.Read(313687)
                                    addParametrecustom(dos, TextStore.Read(313708))
                                Case TextStore.Read(313741)
                                    addParametrecustom(dos, TextStore.Read(313772))
                                Case TextStore.Read(313815)
                                    addParametrecustom(dos, TextStore.Read(313842))
                                Case TextStore.Read(313871)
                                    addParametrecustom(dos, TextStore.Read(313902))
                                Case TextStore.Read(300061)
                                    addParametrecustom(dos, TextStore.Read(300076))
                                ' A key that reaches this empty Case gets no default. Because it
                                ' matched, it also never reaches Case Else, so it raises no
                                ' unknown-key message.
                                Case TextStore.Read(311613), TextStore.Read(311400), TextStore.Read(311130), TextStore.Read(310878), TextStore.Read(313943), TextStore.Read(313988)
                                Case TextStore.Read(314013)
                                    addParametrecustom(dos, TextStore.Read(314013))
                                Case TextStore.Read(314048)
                                    addParametrecustom(dos, TextStore.Read(314048))
                                Case TextStore.Read(314095)
                                    addParametrecustom(dos, TextStore.Read(314095))
                                Case TextStore.Read(314136)
                                    addParametrecustom(dos, TextStore.Read(314161))
                                Case TextStore.Read(314186)
                                    addParametrecustom(dos, TextStore.Read(314219))
                                Case TextStore.Read(314252), TextStore.Read(314297)
                                    addParametrecustom(dos, TextStore.Read(314312))
                                Case TextStore.Read(314363), TextStore.Read(314408)
                                    addParametrecustom(dos, TextStore.Read(314423))
                                Case TextStore.Read(314462)
                                    addParametrecustom(dos, TextStore.Read(314503))
                                Case TextStore.Read(314556)
                                    addParametrecustom(dos, TextStore.Read(314597))
                                Case TextStore.Read(314628)
                                    addParametrecustom(dos, TextStore.Read(314673))
                                Case TextStore.Read(314726)
                                    addParametrecustom(dos, TextStore.Read(314771))
                                Case TextStore.Read(314826)
                                    addParametrecustom(dos, TextStore.Read(314879))
                                Case TextStore.Read(314910)
                                    addParametrecustom(dos, TextStore.Read(314929))
                                Case TextStore.Read(314966)
                                    addParametrecustom(dos, TextStore.Read(315003))
                                Case TextStore.Read(315064)
                                    addParametrecustom(dos, TextStore.Read(315097))
                                Case TextStore.Read(315130)
                                    addParametrecustom(dos, TextStore.Read(315177))
                                Case TextStore.Read(315218)
                                    addParametrecustom(dos, TextStore.Read(315177))
                                Case TextStore.Read(315251)
                                    addParametrecustom(dos, TextStore.Read(315278))
                                Case TextStore.Read(315319)
                                    addParametrecustom(dos, TextStore.Read(315354))
                                Case TextStore.Read(315393)
                                    addParametrecustom(dos, TextStore.Read(315428))
                                Case TextStore.Read(315473)
                                    addParametrecustom(dos, TextStore.Read(315522))
                                Case TextStore.Read(315545)
                                    addParametrecustom(dos, TextStore.Read(315562))
                                Case TextStore.Read(315603)
                                    addParametrecustom(dos, TextStore.Read(315634))
                                ' This default is the same pair passed to addParametre for this
                                ' key above. The same holds for the Cases on
                                ' TextStore.Read(307326) and TextStore.Read(303261). Keep both
                                ' places in step when changing one of these defaults.
                                Case TextStore.Read(307256)
                                    addParametrecustom(dos, TextStore.Read(307291))
                                Case TextStore.Read(315665)
                                    addParametrecustom(dos, TextStore.Read(315696))
                                Case TextStore.Read(315727)
                                    addParametrecustom(dos, TextStore.Read(315522))
                                Case TextStore.Read(307326)
                                    addParametrecustom(dos, TextStore.Read(307381))
                                Case TextStore.Read(315750)
                                    addParametrecustom(dos, TextStore.Read(301448))
                                Case TextStore.Read(315777)
                                    addParametrecustom(dos, TextStore.Read(315808))
                                Case TextStore.Read(315839), TextStore.Read(315868)
                                    addParametrecustom(dos, TextStore.Read(315839))
                                Case TextStore.Read(315897)
                                    addParametrecustom(dos, TextStore.Read(301448))
                                Case TextStore.Read(315777)
                                    addParametrecustom(dos, TextStore.Read(315808))
                                Case TextStore.Read(315922)
                                    addParametrecustom(dos, TextStore.Read(315967))
                                Case TextStore.Read(316012)
                                    addParametrecustom(dos, TextStore.Read(316057))
                                Case TextStore.Read(303261)
                                    addParametrecustom(dos, TextStore.Read(303290))
                                Case TextStore.Read(316104)
                                    addParametrecustom(dos, TextStore.Read(316131))
                                Case TextStore.Read(316146)
                                    addParametrecustom(dos, TextStore.Read(316177))
                                Case TextStore.Read(316208)
                                    addParametrecustom(dos, TextStore.Read(316223))
                                Case TextStore.Read(316238)
                                    addParametrecustom(dos, TextStore.Read(316265))
                                Case TextStore.Read(316292)
                                    addParametrecustom(dos, TextStore.Read(316325))
                                Case TextStore.Read(316358)
                                    addParametrecustom(dos, TextStore.Read(316393))
                                Case TextStore.Read(316420)
                                    addParametrecustom(dos, TextStore.Read(316420))
                                Case TextStore.Read(316420)
                                    addParametrecustom(dos, TextStore.Read(316420))
                                Case TextStore.Read(316451)
                                    addParametrecustom(dos, TextStore.Read(302442))
                                Case TextStore.Read(316468)
                                    addParametrecustom(dos, TextStore.Read(302314))
                                Case TextStore.Read(316481)
                                    addParametrecustom(dos, TextStore.Read(301637))
                                Case TextStore.Read(316508), TextStore.Read(316541)
                                    addParametrecustom(dos, TextStore.Read(300076))
                                Case TextStore.Read(316572)
                                    addParametrecustom(dos, TextStore.Read(316601))
                                Case TextStore.Read(301637)
                                    addParametrecustom(dos, TextStore.Read(303438))
                                Case TextStore.Read(301775)
                                    addParametrecustom(dos, TextStore.Read(316622))
                                Case TextStore.Read(316651)
                                    addParametrecustom(dos, TextStore.Read(316690))
                                Case TextStore.Read(316721)
                                    addParametrecustom(dos, TextStore.Read(316760))
                                Case TextStore.Read(316785)
                                    addParametrecustom(dos, TextStore.Read(316810))
                                ' A key that reaches this empty Case gets neither a default nor
                                ' the unknown-key message from Case Else.
                                Case TextStore.Read(300076)
                                Case TextStore.Read(313430)
                                    addParametrecustom(dos, TextStore.Read(313459))
                                Case TextStore.Read(313544)
                                    addParametrecustom(dos, TextStore.Read(313573))
                                Case Else
                                    ' This check and the one below are independent. With developer
                                    ' mode on and the warning flag matching, one unknown key shows
                                    ' two message boxes. Each MsgBox is modal and holds the loop
                                    ' until it is dismissed, once per unknown key.
                                    If DeveloperMode.IsActive() Then
                                        MsgBox(dos & TextStore.Read(316827), CType(NumberStore.Read(55776), MsgBoxStyle), AppInfo.Caption)
                                        ' The key is recorded only in developer mode. The second
                                        ' message box below does not record it.
                                        MissingKeys.Record(dos)
                                    End If
                                    ' If(...) turns the Boolean flag into a number so it can be
                                    ' compared with the stored value: True gives 1 and False gives
                                    ' 0.
                                    If If(warnMissingKeys, 1, 0) = NumberStore.Read(55780) Then
                                        MsgBox(dos & TextStore.Read(316876), CType(NumberStore.Read(55784), MsgBoxStyle), AppInfo.Caption)
                                    End If
                            End Select
                        End If
                    End If
                Next
            End If

        Catch ex As Exception
            ErrorLogger.ErrorLog(ex, Me, keyList, ar, dt, dos, drF, dr, addParametrecustomAlt)
            ' Throw with no argument rethrows ex with its original stack trace, so the caller
            ' still sees the failure after it has been logged.
            Throw
        End Try
    End Sub

    Private warnMissingKeys As Boolean

    Private Sub addParametre(ByVal dt As DataTable, ByVal key As String, ByVal value As String)
        If dt.Select(TextStore.Read(307436) & key & TextStore.Read(35428)).Length = 0 Then
            Dim row As DataRow = dt.NewRow()
            row(0) = key
            row(TextStore.Read(9196)) = value
            dt.Rows.Add(row)
        End If
    End Sub

    Private Sub addParametrecustom(ByVal key As String, ByVal value As String)
        ExportContext.AuthCredentials.Entries(key) = value
    End Sub

End Class
End Namespace
