Partial Public NotInheritable Class DataEntryForm4
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Ozet Hesaplama"

    Private Sub RefreshGrid()
        Dim sorguKosulu As String
        Dim dt As DataTable
        Dim sorgu As String
        Dim d As Date
        Dim Tarih As String
        Dim StartDate As Date, EndDate As Date
        Try
            Dim prm As String

            If LightHost.GetValue(Me.PeriodSpinEdit) = EmbeddedData.ReadInt32(94152) Then

            Else
                d = SharedInstanceHolder072.AddInterval(CType(EmbeddedData.ReadInt32(94156), DateInterval), LightHost.GetValue(Me.PeriodSpinEdit) * EmbeddedData.ReadInt32(94160), ThistleHolder.Current())

                Dim Baslik As String = StringTable.GetString(20593)

                DateBuilder.Build(StartDate, SharedInstanceHolder078.YearOf(d), InstanceHolder005.MonthOf(d), EmbeddedData.ReadInt32(94164))
                Dim date1stOfMonth As Date = StartDate
                DateBuilder.Build(EndDate, SharedInstanceHolder078.YearOf(d), InstanceHolder005.MonthOf(d), SharedHolder1272.DaysIn(SharedInstanceHolder078.YearOf(d), InstanceHolder005.MonthOf(d)))

                Tarih = AccessFlags.FormatRange(Baslik, date1stOfMonth, EndDate, EmbeddedData.ReadInt32(94168) <> 0, StringTable.GetString(19945))

                prm = ReaderHost.ReadText(Me.CaseTypeLookUp)

                If SharedHolder048.Compare(prm, StringTable.GetString(389946), EmbeddedData.ReadInt32(94172) <> 0) = EmbeddedData.ReadInt32(94176) Then
                    sorguKosulu = StringTable.GetString(391819)
                ElseIf SharedHolder048.Compare(prm, StringTable.GetString(389989), EmbeddedData.ReadInt32(94180) <> 0) = EmbeddedData.ReadInt32(94184) Then
                    sorguKosulu = StringTable.GetString(391864)
                ElseIf SharedHolder048.Compare(prm, StringTable.GetString(390046), EmbeddedData.ReadInt32(94188) <> 0) = EmbeddedData.ReadInt32(94192) Then
                    sorguKosulu = StringTable.GetString(391965)
                ElseIf SharedHolder048.Compare(prm, StringTable.GetString(390139), EmbeddedData.ReadInt32(94196) <> 0) = EmbeddedData.ReadInt32(94200) Then
                    sorguKosulu = StringTable.GetString(392119)
                ElseIf SharedHolder048.Compare(prm, StringTable.GetString(390226), EmbeddedData.ReadInt32(94204) <> 0) = EmbeddedData.ReadInt32(94208) Then
                    sorguKosulu = StringTable.GetString(392281)
                ElseIf SharedHolder048.Compare(prm, StringTable.GetString(390281), EmbeddedData.ReadInt32(94212) <> 0) = EmbeddedData.ReadInt32(94216) Then
                    sorguKosulu = TextFormatter.Join(StringTable.GetString(392362), Tarih, StringTable.GetString(43269))
                ElseIf SharedHolder048.Compare(prm, StringTable.GetString(390402), EmbeddedData.ReadInt32(94220) <> 0) = EmbeddedData.ReadInt32(94224) Then
                    sorguKosulu = TextFormatter.Join(StringTable.GetString(392512), Tarih, StringTable.GetString(43269))
                End If

                Dim grid As DevExpress.XtraGrid.GridControl = Me.SummaryGrid

                DateBuilder.Build(EndDate, SharedInstanceHolder078.YearOf(d), InstanceHolder005.MonthOf(d), EmbeddedData.ReadInt32(94228))

                Dim sonuc As Object = PageScraper.LoadRecordsSince(grid, EndDate, SharedHolder432.Join(sorguKosulu, StringTable.GetString(392712), Tarih, StringTable.GetString(43269)), "", SharedHolder97.IsChecked(Me.DetailCheckEdit))

                SharedHolder144.Apply(Me.SummaryGridView, SharedHolder97.IsChecked(Me.DetailCheckEdit))
            End If

        Catch ex As Exception
            ExceptionReporter.ReportError(ex, Me, sorguKosulu, dt, sorgu, d, Tarih)
            Throw
        End Try
    End Sub

#End Region

    Private Sub OnCellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs)
        Dim donenSatir As Integer
        Dim gelenSatir As Integer
        Dim hata As Exception
        Try
            Try
                If If(SharedHolder048.Compare(SlotHolder025.GetFieldName(SharedInstanceHolder082.GetColumn(e)), StringTable.GetString(79447), EmbeddedData.ReadInt32(94232) <> 0) = EmbeddedData.ReadInt32(94236), 1, 0) = EmbeddedData.ReadInt32(94240) Then
                    Exit Sub
                End If

                gelenSatir = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetRowValue(Me.MainGridView, StringTable.GetString(16747)))

                donenSatir = AppStartup.ExecuteCommand(DefaultHolder55.Wrap(InstanceHolder162.Concat(InstanceHolder162.Concat(InstanceHolder162.Concat(StringTable.GetString(392759), SharedHolder051.Map(PopoverHost.ObjectEquals(SlotHolder021.GetValue(e), EmbeddedData.ReadInt32(94244) <> 0, EmbeddedData.ReadInt32(94248) <> 0), EmbeddedData.ReadInt32(94252), EmbeddedData.ReadInt32(94256))), StringTable.GetString(122180)), gelenSatir)), CType(EmbeddedData.ReadInt32(94260), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(94264), "", Nothing, "", DefaultOptions.Value)

                If donenSatir < EmbeddedData.ReadInt32(94268) Then MessageBoxHelper.ShowMessage(StringTable.GetString(40251), CType(EmbeddedData.ReadInt32(94272), MsgBoxStyle), SessionSettings.Value)

            Catch ex As Exception
                hata = ex
                MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
            End Try
        Catch ex As Exception
            ExceptionReporter.ReportError(ex, Me, sender, e, donenSatir, gelenSatir, hata)
            Throw
        End Try
    End Sub

    Private Sub HandleFormLoad(sender As Object, e As System.EventArgs)
        Dim gelenSatir As Integer
        Dim hata As Exception
        Try
            Try
                gelenSatir = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetRowValue(Me.MainGridView, StringTable.GetString(16747)))
                PageScraper.LoadRecordsByDate(Me.MainGrid, EmbeddedData.ReadInt32(94276) <> 0, gelenSatir, System.DateTime.MinValue, EmbeddedData.ReadInt32(94280) <> 0)

            Catch ex As Exception
                hata = ex
                MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
            End Try
        Catch ex As Exception
            ExceptionReporter.ReportFailure(ex, Me, sender, e, gelenSatir, hata)
            Throw
        End Try
    End Sub

    Private Sub ShowPreview(sender As Object, e As System.EventArgs)
        Dim TypeId As Integer
        Dim Sorgusu As String
        Dim gelenSatir As Integer
        Dim frmPhoto As PhotoPickerForm
        Dim resim As System.Drawing.Image
        Dim frmEntry As DataEntryForm
        Dim frmImport As ImageImportForm
        Dim hata As Exception
        Try
            Try
                Sorgusu = StringSlicer.Slice(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetRowValue(Me.DocumentGridView, StringTable.GetString(85702))), EmbeddedData.ReadInt32(94284), EmbeddedData.ReadInt32(94288))
                TypeId = InstanceHolder402.ToInt(TypeHolder78.Replace(PhotoHolder080.ToText(ProtectedInstanceHolder026.GetRowValue(Me.DocumentGridView, StringTable.GetString(85702))), Sorgusu, ""))
                gelenSatir = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetRowValue(Me.MainGridView, StringTable.GetString(16747)))

                Dim tagString As String

                If SharedHolder048.Compare(SlotHolder025.GetFieldName(PhotoHolder102.GetColumn(Me.DocumentGridView)), StringTable.GetString(85717), EmbeddedData.ReadInt32(94292) <> 0) = EmbeddedData.ReadInt32(94296) Then
                    resim = ImageCaster.Cast(AccessFlags.ToImage(ByteArrayCaster.Cast(ProtectedInstanceHolder026.GetRowValue(Me.DocumentGridView, StringTable.GetString(85717)))))
                    frmPhoto = New PhotoPickerForm(resim, EmbeddedData.ReadInt32(94300) <> 0)
                    ProtectedHolder125.SetVisible(frmPhoto.PreviewControl, EmbeddedData.ReadInt32(94304) <> 0)
                    Falcon.ShowForm(frmPhoto)
                Else
                    tagString = Sorgusu
                    If SharedHolder048.Compare(tagString, StringTable.GetString(392848), EmbeddedData.ReadInt32(94308) <> 0) = EmbeddedData.ReadInt32(94312) Then
                        frmEntry = New DataEntryForm(TypeId, EmbeddedData.ReadInt32(94316))
                        Falcon.ShowForm(frmEntry)
                        If SharedHolder104.GetResult(frmEntry) = EmbeddedData.ReadInt32(94320) Or SharedHolder104.GetResult(frmEntry) = EmbeddedData.ReadInt32(94324) Then

                            Dim Satir = PageScraper.LoadRecordsByDate(Me.MainGrid, EmbeddedData.ReadInt32(94328) <> 0, gelenSatir, System.DateTime.MinValue, EmbeddedData.ReadInt32(94332) <> 0)

                        End If
                    ElseIf SharedHolder048.Compare(tagString, StringTable.GetString(392851), EmbeddedData.ReadInt32(94336) <> 0) = EmbeddedData.ReadInt32(94340) Then
                        frmImport = New ImageImportForm(TypeId, EmbeddedData.ReadInt32(94344))
                        Falcon.ShowForm(frmImport)
                        If SharedHolder104.GetResult(frmImport) = EmbeddedData.ReadInt32(94348) Or SharedHolder104.GetResult(frmImport) = EmbeddedData.ReadInt32(94352) Then

                            Dim Satir = PageScraper.LoadRecordsByDate(Me.MainGrid, EmbeddedData.ReadInt32(94356) <> 0, gelenSatir, System.DateTime.MinValue, EmbeddedData.ReadInt32(94360) <> 0)

                        End If

                    End If

                End If

            Catch ex As Exception
                hata = ex
                MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
            End Try
        Catch ex As Exception
            Dim degerler As Object() = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(94364))
            degerler(EmbeddedData.ReadInt32(94368)) = Me
            degerler(EmbeddedData.ReadInt32(94372)) = sender
            degerler(EmbeddedData.ReadInt32(94376)) = e
            degerler(EmbeddedData.ReadInt32(94380)) = TypeId
            degerler(EmbeddedData.ReadInt32(94384)) = Sorgusu
            degerler(EmbeddedData.ReadInt32(94388)) = gelenSatir
            degerler(EmbeddedData.ReadInt32(94392)) = frmPhoto
            degerler(EmbeddedData.ReadInt32(94396)) = resim
            degerler(EmbeddedData.ReadInt32(94400)) = frmEntry
            degerler(EmbeddedData.ReadInt32(94404)) = frmImport
            degerler(EmbeddedData.ReadInt32(94408)) = hata
            ExceptionReporter.ReportWithArray(ex, degerler)
            Throw
        End Try

    End Sub

    Private Sub ConfirmAndRefresh(sender As Object, e As System.EventArgs)
        Dim gelenRapor As Integer
        Try
            If MessageBoxHelper.ShowMessage(StringTable.GetString(392854), CType(EmbeddedData.ReadInt32(94412), MsgBoxStyle), SessionSettings.Value) = EmbeddedData.ReadInt32(94416) Then
                Exit Sub
            End If

            gelenRapor = AppStartup.ExecuteCommand(StringTable.GetString(393030), CType(EmbeddedData.ReadInt32(94420), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(94424), "", Nothing, "", DefaultOptions.Value)

            If gelenRapor < EmbeddedData.ReadInt32(94428) Then
                Dim DonenDeger As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(393121), CType(EmbeddedData.ReadInt32(94432), MsgBoxStyle), SessionSettings.Value)
            Else
                Me.RefreshGrid()
                Dim yenilemeSonucu As MsgBoxResult = MessageBoxHelper.ShowMessage(StringTable.GetString(393152), CType(EmbeddedData.ReadInt32(94436), MsgBoxStyle), SessionSettings.Value)
            End If

        Catch ex As Exception
            ExceptionReporter.HandleItemClickError(ex, Me, sender, e, gelenRapor)
            Throw
        End Try
    End Sub
#Region "3D ViewDown Up PropetrtiesChanged"

    Private Sub OnRefreshClick(sender As Object, e As System.EventArgs)
        Try
            Me.RefreshGrid()
        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try

    End Sub

    Private Sub ExportToExcel(sender As Object, e As System.EventArgs)
        Try
            If AccessChecker.Check(Me.MainGridView, "") Then
                Exit Sub
            End If

        Catch ex As Exception
            ExceptionReporter.LogClosingException(ex, Me, sender, e)
            Throw
        End Try
    End Sub

    Private Sub OpenDetail(sender As Object, e As System.EventArgs)
        Dim entryForm As DataEntryForm
        Dim gelenRapor As Integer
        Try
            gelenRapor = InstanceHolder70.Convert2(ProtectedInstanceHolder026.GetRowValue(Me.MainGridView, StringTable.GetString(16747)))

            entryForm = New DataEntryForm(EmbeddedData.ReadInt32(94440), gelenRapor)
            DialogService.ShowDialog(entryForm, Me)
        Catch ex As Exception
            ExceptionReporter.ReportFailure(ex, Me, sender, e, entryForm, gelenRapor)
            Throw
        End Try
    End Sub
#End Region
End Class
