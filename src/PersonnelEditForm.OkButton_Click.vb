Partial Public NotInheritable Class PersonnelEditForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OkButton_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim affected As Integer
        Dim commands As String()
        Dim text5, codeValue, date1, text1, text7, text8, text6, text3, date2, text4, text2, nameValue, date3, note As String
        Dim table As DataTable
        Try
            commands = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(99504))
            Dim parts As String()
            If If(_isDirty, 1, 0) = EmbeddedData.ReadInt32(99508) Then
                If If(SharedHolder048.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(DateEdit1))), "", EmbeddedData.ReadInt32(99512) <> 0) = EmbeddedData.ReadInt32(99516), 1, 0) = EmbeddedData.ReadInt32(99520) Then
                    date1 = TextFormatter.Invoke(StringTable.GetString(401377), AccessFlags.FormatValue(Vortex.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(DateEdit1)))), StringTable.GetString(19945)), StringTable.GetString(35428))
                Else
                    date1 = StringTable.GetString(401408)
                End If
                If If(SharedHolder048.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(DateEdit2))), "", EmbeddedData.ReadInt32(99524) <> 0) = EmbeddedData.ReadInt32(99528), 1, 0) = EmbeddedData.ReadInt32(99532) Then
                    date2 = TextFormatter.Invoke(StringTable.GetString(401445), AccessFlags.FormatValue(Vortex.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(DateEdit2)))), StringTable.GetString(19945)), StringTable.GetString(35428))
                Else
                    date2 = StringTable.GetString(401482)
                End If
                If If(SharedHolder048.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit1))), "", EmbeddedData.ReadInt32(99536) <> 0) = EmbeddedData.ReadInt32(99540), 1, 0) = EmbeddedData.ReadInt32(99544) Then
                    text1 = TextFormatter.Invoke(StringTable.GetString(401525), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit1))), "'", "''"), StringTable.GetString(35428))
                Else
                    text1 = StringTable.GetString(401544)
                End If
                If If(SharedHolder048.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit2))), "", EmbeddedData.ReadInt32(99548) <> 0) = EmbeddedData.ReadInt32(99552), 1, 0) = EmbeddedData.ReadInt32(99556) Then
                    text2 = TextFormatter.Invoke(StringTable.GetString(401569), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit2))), "'", "''"), StringTable.GetString(35428))
                Else
                    text2 = StringTable.GetString(401588)
                End If
                If If(SharedHolder048.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit3))), "", EmbeddedData.ReadInt32(99560) <> 0) = EmbeddedData.ReadInt32(99564), 1, 0) = EmbeddedData.ReadInt32(99568) Then
                    text3 = TextFormatter.Invoke(StringTable.GetString(401613), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit3))), "'", "''"), StringTable.GetString(35428))
                Else
                    text3 = StringTable.GetString(401634)
                End If
                If If(SharedHolder048.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit4))), "", EmbeddedData.ReadInt32(99572) <> 0) = EmbeddedData.ReadInt32(99576), 1, 0) = EmbeddedData.ReadInt32(99580) Then
                    text4 = TextFormatter.Invoke(StringTable.GetString(401661), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit4))), "'", "''"), StringTable.GetString(35428))
                Else
                    text4 = StringTable.GetString(401684)
                End If
                If If(SharedHolder048.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(DateEdit3))), "", EmbeddedData.ReadInt32(99584) <> 0) = EmbeddedData.ReadInt32(99588), 1, 0) = EmbeddedData.ReadInt32(99592) Then
                    date3 = TextFormatter.Invoke(StringTable.GetString(401713), AccessFlags.FormatValue(Vortex.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(DateEdit3)))), StringTable.GetString(19945)), StringTable.GetString(35428))
                Else
                    date3 = StringTable.GetString(401738)
                End If
                If If(SharedHolder048.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit5))), "", EmbeddedData.ReadInt32(99596) <> 0) = EmbeddedData.ReadInt32(99600), 1, 0) = EmbeddedData.ReadInt32(99604) Then
                    text5 = TextFormatter.Invoke(StringTable.GetString(401769), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit5))), "'", "''"), StringTable.GetString(35428))
                Else
                    text5 = StringTable.GetString(401784)
                End If
                If If(SharedHolder048.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit6))), "", EmbeddedData.ReadInt32(99608) <> 0) = EmbeddedData.ReadInt32(99612), 1, 0) = EmbeddedData.ReadInt32(99616) Then
                    text6 = TextFormatter.Invoke(StringTable.GetString(401805), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit6))), "'", "''"), StringTable.GetString(35428))
                Else
                    text6 = StringTable.GetString(401820)
                End If
                If If(SharedHolder048.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit7))), "", EmbeddedData.ReadInt32(99620) <> 0) = EmbeddedData.ReadInt32(99624), 1, 0) = EmbeddedData.ReadInt32(99628) Then
                    text7 = TextFormatter.Invoke(StringTable.GetString(401841), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit7))), "'", "''"), StringTable.GetString(35428))
                Else
                    text7 = StringTable.GetString(401858)
                End If
                If If(SharedHolder048.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit8))), "", EmbeddedData.ReadInt32(99632) <> 0) = EmbeddedData.ReadInt32(99636), 1, 0) = EmbeddedData.ReadInt32(99640) Then
                    text8 = TextFormatter.Invoke(StringTable.GetString(401881), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit8))), "'", "''"), StringTable.GetString(35428))
                Else
                    text8 = StringTable.GetString(401898)
                End If
                If If(SharedHolder048.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(NoteEdit))), "", EmbeddedData.ReadInt32(99644) <> 0) = EmbeddedData.ReadInt32(99648), 1, 0) = EmbeddedData.ReadInt32(99652) Then
                    note = TextFormatter.Invoke(StringTable.GetString(401921), TypeHolder78.Replace(MessageShower.Transform(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(NoteEdit))), StringTable.GetString(401942)), "'", "''"), StringTable.GetString(35428))
                Else
                    note = StringTable.GetString(401967)
                End If
                If KeyBindings.InvokeInstance(SharedHolder014.InvokeInstance(DateEdit1)) Then
                    parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(99660))
                    parts(EmbeddedData.ReadInt32(99664)) = StringTable.GetString(401994)
                    parts(EmbeddedData.ReadInt32(99668)) = date1
                    parts(EmbeddedData.ReadInt32(99672)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99676)) = date2
                    parts(EmbeddedData.ReadInt32(99680)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99684)) = text1
                    parts(EmbeddedData.ReadInt32(99688)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99692)) = text2
                    parts(EmbeddedData.ReadInt32(99696)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99700)) = text3
                    parts(EmbeddedData.ReadInt32(99704)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99708)) = text4
                    parts(EmbeddedData.ReadInt32(99712)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99716)) = date3
                    parts(EmbeddedData.ReadInt32(99720)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99724)) = text5
                    parts(EmbeddedData.ReadInt32(99728)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99732)) = text6
                    parts(EmbeddedData.ReadInt32(99736)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99740)) = text7
                    parts(EmbeddedData.ReadInt32(99744)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99748)) = text8
                    parts(EmbeddedData.ReadInt32(99752)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99756)) = note
                    parts(EmbeddedData.ReadInt32(99760)) = StringTable.GetString(402051)
                    parts(EmbeddedData.ReadInt32(99764)) = TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(NameEdit))), "'", "''")
                    parts(EmbeddedData.ReadInt32(99768)) = StringTable.GetString(35428)
                    commands(EmbeddedData.ReadInt32(99656)) = Cobalt.Invoke(parts)
                Else
                    parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(99776))
                    parts(EmbeddedData.ReadInt32(99780)) = StringTable.GetString(401994)
                    parts(EmbeddedData.ReadInt32(99784)) = date1
                    parts(EmbeddedData.ReadInt32(99788)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99792)) = date2
                    parts(EmbeddedData.ReadInt32(99796)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99800)) = text1
                    parts(EmbeddedData.ReadInt32(99804)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99808)) = text2
                    parts(EmbeddedData.ReadInt32(99812)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99816)) = text3
                    parts(EmbeddedData.ReadInt32(99820)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99824)) = text4
                    parts(EmbeddedData.ReadInt32(99828)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99832)) = date3
                    parts(EmbeddedData.ReadInt32(99836)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99840)) = text5
                    parts(EmbeddedData.ReadInt32(99844)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99848)) = text6
                    parts(EmbeddedData.ReadInt32(99852)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99856)) = text7
                    parts(EmbeddedData.ReadInt32(99860)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99864)) = text8
                    parts(EmbeddedData.ReadInt32(99868)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(99872)) = note
                    parts(EmbeddedData.ReadInt32(99876)) = StringTable.GetString(402051)
                    parts(EmbeddedData.ReadInt32(99880)) = TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(NameEdit))), "'", "''")
                    parts(EmbeddedData.ReadInt32(99884)) = StringTable.GetString(35428)
                    commands(EmbeddedData.ReadInt32(99772)) = Cobalt.Invoke(parts)
                End If
            Else
                If If(QuartzHolder.Invoke(ObjectIdentityProvider.Invoke(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(CodeEdit)))), 1, 0) = EmbeddedData.ReadInt32(99888) Then
                    codeValue = TextFormatter.Invoke(StringTable.GetString(35428), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(CodeEdit))), "'", "''"), StringTable.GetString(35428))
                Else
                    MessageBoxHelper.ShowMessage(StringTable.GetString(402086), EmbeddedData.ReadInt32(99892), SessionSettings.Value)
                    Exit Sub
                End If
                If If(QuartzHolder.Invoke(ObjectIdentityProvider.Invoke(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(NameEdit)))), 1, 0) = EmbeddedData.ReadInt32(99896) Then
                    If (ProtectedHolder97.InvokeInstance(_photoPath) < EmbeddedData.ReadInt32(99900)) And (If(SharedHolder048.Invoke(_photoPath, PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(NameEdit))), EmbeddedData.ReadInt32(99904) <> 0) = EmbeddedData.ReadInt32(99908), 1, 0) = EmbeddedData.ReadInt32(99912)) Then
                        parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(99920))
                        parts(EmbeddedData.ReadInt32(99924)) = StringTable.GetString(402139)
                        parts(EmbeddedData.ReadInt32(99928)) = TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(NameEdit))), "'", "''")
                        parts(EmbeddedData.ReadInt32(99932)) = StringTable.GetString(402226)
                        parts(EmbeddedData.ReadInt32(99936)) = _photoPath
                        parts(EmbeddedData.ReadInt32(99940)) = StringTable.GetString(402259)
                        parts(EmbeddedData.ReadInt32(99944)) = _searchText
                        parts(EmbeddedData.ReadInt32(99948)) = StringTable.GetString(35428)
                        commands(EmbeddedData.ReadInt32(99916)) = Cobalt.Invoke(parts)
                    End If
                    nameValue = TextFormatter.Invoke(StringTable.GetString(35428), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(NameEdit))), "'", "''"), StringTable.GetString(35428))
                Else
                    MessageBoxHelper.ShowMessage(StringTable.GetString(402304), EmbeddedData.ReadInt32(99952), SessionSettings.Value)
                    Exit Sub
                End If
                table = AppStartup.QueryTable(SharedHolder432.Invoke(StringTable.GetString(402385), nameValue, StringTable.GetString(402478), InstanceHolder02.Invoke(_selectedId)), EmbeddedData.ReadInt32(99956), "", EmbeddedData.ReadInt32(99960))
                If PhotoHolder117.InvokeInstance(SharedInstanceHolder062.InvokeInstance(table)) > EmbeddedData.ReadInt32(99964) Then
                    MessageBoxHelper.ShowMessage(NickelHolder.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(NameEdit))), StringTable.GetString(402497)), EmbeddedData.ReadInt32(99968), SessionSettings.Value)
                    Exit Sub
                End If
                If (If(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(DateEdit1)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(99972)) And (If(QuartzHolder.Invoke(ObjectIdentityProvider.Invoke(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(DateEdit1)))), 1, 0) = EmbeddedData.ReadInt32(99976)) Then
                    date1 = TextFormatter.Invoke(StringTable.GetString(35428), AccessFlags.FormatValue(Vortex.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(DateEdit1)))), StringTable.GetString(19945)), StringTable.GetString(35428))
                Else
                    date1 = StringTable.GetString(35431)
                End If
                If (If(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(DateEdit2)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(99980)) And (If(QuartzHolder.Invoke(ObjectIdentityProvider.Invoke(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(DateEdit2)))), 1, 0) = EmbeddedData.ReadInt32(99984)) Then
                    date2 = TextFormatter.Invoke(StringTable.GetString(35428), AccessFlags.FormatValue(Vortex.Invoke(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(DateEdit2)))), StringTable.GetString(19945)), StringTable.GetString(35428))
                Else
                    date2 = StringTable.GetString(35431)
                End If
                If (If(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit3)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(99988)) And (If(QuartzHolder.Invoke(ObjectIdentityProvider.Invoke(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit3)))), 1, 0) = EmbeddedData.ReadInt32(99992)) Then
                    text3 = TextFormatter.Invoke(StringTable.GetString(35428), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit3))), "'", "''"), StringTable.GetString(35428))
                Else
                    text3 = StringTable.GetString(35431)
                End If
                If (If(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit4)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(99996)) And (If(QuartzHolder.Invoke(ObjectIdentityProvider.Invoke(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit4)))), 1, 0) = EmbeddedData.ReadInt32(100000)) Then
                    text4 = TextFormatter.Invoke(StringTable.GetString(35428), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit4))), "'", "''"), StringTable.GetString(35428))
                Else
                    text4 = StringTable.GetString(35431)
                End If
                If (If(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit5)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(100004)) And (If(QuartzHolder.Invoke(ObjectIdentityProvider.Invoke(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit5)))), 1, 0) = EmbeddedData.ReadInt32(100008)) Then
                    text5 = TextFormatter.Invoke(StringTable.GetString(35428), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit5))), "'", "''"), StringTable.GetString(35428))
                Else
                    text5 = StringTable.GetString(35431)
                End If
                If (If(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit6)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(100012)) And (If(QuartzHolder.Invoke(ObjectIdentityProvider.Invoke(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit6)))), 1, 0) = EmbeddedData.ReadInt32(100016)) Then
                    text6 = TextFormatter.Invoke(StringTable.GetString(35428), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit6))), "'", "''"), StringTable.GetString(35428))
                Else
                    text6 = StringTable.GetString(35431)
                End If
                If (If(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit7)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(100020)) And (If(QuartzHolder.Invoke(ObjectIdentityProvider.Invoke(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit7)))), 1, 0) = EmbeddedData.ReadInt32(100024)) Then
                    text7 = TextFormatter.Invoke(StringTable.GetString(35428), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit7))), "'", "''"), StringTable.GetString(35428))
                Else
                    text7 = StringTable.GetString(35431)
                End If
                If (If(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit8)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(100028)) And (If(QuartzHolder.Invoke(ObjectIdentityProvider.Invoke(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit8)))), 1, 0) = EmbeddedData.ReadInt32(100032)) Then
                    text8 = TextFormatter.Invoke(StringTable.GetString(35428), TypeHolder78.Replace(PhotoHolder080.InvokeInstance(InstanceHolder63.InvokeInstance(SharedHolder014.InvokeInstance(TextEdit8))), "'", "''"), StringTable.GetString(35428))
                Else
                    text8 = StringTable.GetString(35431)
                End If
                If _selectedId > EmbeddedData.ReadInt32(100036) Then
                    parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(100044))
                    parts(EmbeddedData.ReadInt32(100048)) = StringTable.GetString(402564)
                    parts(EmbeddedData.ReadInt32(100052)) = nameValue
                    parts(EmbeddedData.ReadInt32(100056)) = StringTable.GetString(402643)
                    parts(EmbeddedData.ReadInt32(100060)) = codeValue
                    parts(EmbeddedData.ReadInt32(100064)) = StringTable.GetString(402666)
                    parts(EmbeddedData.ReadInt32(100068)) = text3
                    parts(EmbeddedData.ReadInt32(100072)) = StringTable.GetString(402713)
                    parts(EmbeddedData.ReadInt32(100076)) = text4
                    parts(EmbeddedData.ReadInt32(100080)) = StringTable.GetString(402740)
                    parts(EmbeddedData.ReadInt32(100084)) = date2
                    parts(EmbeddedData.ReadInt32(100088)) = StringTable.GetString(402781)
                    parts(EmbeddedData.ReadInt32(100092)) = date1
                    parts(EmbeddedData.ReadInt32(100096)) = StringTable.GetString(402816)
                    parts(EmbeddedData.ReadInt32(100100)) = text5
                    parts(EmbeddedData.ReadInt32(100104)) = StringTable.GetString(402835)
                    parts(EmbeddedData.ReadInt32(100108)) = text6
                    parts(EmbeddedData.ReadInt32(100112)) = StringTable.GetString(402854)
                    parts(EmbeddedData.ReadInt32(100116)) = text7
                    parts(EmbeddedData.ReadInt32(100120)) = StringTable.GetString(402875)
                    parts(EmbeddedData.ReadInt32(100124)) = text8
                    parts(EmbeddedData.ReadInt32(100128)) = StringTable.GetString(185115)
                    parts(EmbeddedData.ReadInt32(100132)) = InstanceHolder02.Invoke(_selectedId)
                    commands(EmbeddedData.ReadInt32(100040)) = Cobalt.Invoke(parts)
                Else
                    parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(100140))
                    parts(EmbeddedData.ReadInt32(100144)) = StringTable.GetString(402896)
                    parts(EmbeddedData.ReadInt32(100148)) = nameValue
                    parts(EmbeddedData.ReadInt32(100152)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(100156)) = codeValue
                    parts(EmbeddedData.ReadInt32(100160)) = StringTable.GetString(403238)
                    parts(EmbeddedData.ReadInt32(100164)) = text3
                    parts(EmbeddedData.ReadInt32(100168)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(100172)) = text4
                    parts(EmbeddedData.ReadInt32(100176)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(100180)) = date2
                    parts(EmbeddedData.ReadInt32(100184)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(100188)) = date1
                    parts(EmbeddedData.ReadInt32(100192)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(100196)) = text5
                    parts(EmbeddedData.ReadInt32(100200)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(100204)) = text6
                    parts(EmbeddedData.ReadInt32(100208)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(100212)) = text7
                    parts(EmbeddedData.ReadInt32(100216)) = StringTable.GetString(36914)
                    parts(EmbeddedData.ReadInt32(100220)) = text8
                    parts(EmbeddedData.ReadInt32(100224)) = StringTable.GetString(403247)
                    commands(EmbeddedData.ReadInt32(100136)) = Cobalt.Invoke(parts)
                End If
            End If
            affected = AppStartup.ExecuteCommand("", EmbeddedData.ReadInt32(100228), "", EmbeddedData.ReadInt32(100232), "", Nothing, StringTable.GetString(403254), commands)
            If affected < EmbeddedData.ReadInt32(100236) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString(403271), EmbeddedData.ReadInt32(100240), SessionSettings.Value)
                SharedInstanceHolder053.InvokeInstance(Me, EmbeddedData.ReadInt32(100244))
            Else
                SharedInstanceHolder053.InvokeInstance(Me, EmbeddedData.ReadInt32(100248))
            End If
            SharedHolder042.InvokeInstance(Me)
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
    End Sub

End Class
