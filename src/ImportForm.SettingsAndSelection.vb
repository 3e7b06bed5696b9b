Imports DevExpress.XtraEditors
Partial Public NotInheritable Class ImportForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Function TestConnection() As Boolean
        Dim dt As DataTable
        Dim DK As Integer
        Dim STK As String()
        Try
            STK = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(32212))
            STK(EmbeddedData.ReadInt32(32216)) = StringTable.GetString2(192179)
            DK = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(32220), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(32224), "", Nothing, StringTable.GetString2(193707), STK)
            If DK = EmbeddedData.ReadInt32(32228) Then
                Return EmbeddedData.ReadInt32(32232) <> 0
            End If
        Catch ex As Exception
        End Try
    End Function
    Private Function SaveSettings() As Boolean
        Dim DK As Integer
        Try
            Dim STK As String()
            If _isReady And If(SharedHolder048.Compare(_errorMessage, "", EmbeddedData.ReadInt32(32236) <> 0) = EmbeddedData.ReadInt32(32240), 1, 0) = EmbeddedData.ReadInt32(32244) And If(SharedHolder048.Compare(_databaseName, "", EmbeddedData.ReadInt32(32248) <> 0) = EmbeddedData.ReadInt32(32252), 1, 0) = EmbeddedData.ReadInt32(32256) Then
                STK = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(32260))
                STK(EmbeddedData.ReadInt32(32264)) = StringTable.GetString2(193732)
                STK(EmbeddedData.ReadInt32(32268)) = _errorMessage
                STK(EmbeddedData.ReadInt32(32272)) = StringTable.GetString2(194100)
                STK(EmbeddedData.ReadInt32(32276)) = MessageShower.Apply(_databaseName, StringTable.GetString2(37375))
                STK(EmbeddedData.ReadInt32(32280)) = StringTable.GetString2(194109)
                DK = AppStartup.ExecuteCommand(Cobalt.Concat(STK), CType(EmbeddedData.ReadInt32(32284), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(32288), "", Nothing, "", DefaultOptions.Value)
                If If(DK < EmbeddedData.ReadInt32(32292), 1, 0) = EmbeddedData.ReadInt32(32296) Then
                    ExportContext.AuthCredentials.LoginCredentials.ErrorMessage = _errorMessage
                    ExportContext.AuthCredentials.LoginCredentials.DatabaseName = _databaseName
                Else
                    Return EmbeddedData.ReadInt32(32300) <> 0
                End If
            End If
            Return EmbeddedData.ReadInt32(32304) <> 0
        Catch ex As Exception
            MessageBoxHelper.ShowMessage(ex.Message, MsgBoxStyle.Critical, SessionSettings.Value)
        End Try
        ProtectedHolder125.SetVisible(submitButton, EmbeddedData.ReadInt32(32308) <> 0)
    End Function
    Private Sub OnConfirmClick(sender As Object, e As EventArgs)
        Dim tik_Var As Boolean
        Dim Alici_ADRESLR As String
        Dim dt As DataTable
        Dim DK As Integer
        Dim Sorgu As String
        Dim j As Integer, k As Integer
        Alici_ADRESLR = ""
        For j = EmbeddedData.ReadInt32(32312) To RowCounter.GetCount(GridView1) - EmbeddedData.ReadInt32(32316) Step EmbeddedData.ReadInt32(32344)
            If PopoverHost.AreEqual(NettleHolder.GetCellValue(GridView1, j, StringTable.GetString2(112392)), EmbeddedData.ReadInt32(32320) <> 0, EmbeddedData.ReadInt32(32324) <> 0) Then
                tik_Var = EmbeddedData.ReadInt32(32328) <> 0
                Alici_ADRESLR = DefaultHolder55.ToText(InstanceHolder162.Concat(InstanceHolder162.Concat(Alici_ADRESLR, SharedHolder051.Map(If(SharedHolder048.Compare(Alici_ADRESLR, "", EmbeddedData.ReadInt32(32332) <> 0) = EmbeddedData.ReadInt32(32336), 1, 0) = EmbeddedData.ReadInt32(32340), StringTable.GetString2(36914), "")), Convert.ToString(NettleHolder.GetCellValue(GridView1, j, StringTable.GetString2(16732))).Replace("'", "''")))
            End If
        Next
        If If(tik_Var, 1, 0) = EmbeddedData.ReadInt32(32348) Then
            MessageBoxHelper.ShowMessage(StringTable.GetString2(194329), CType(EmbeddedData.ReadInt32(32352), MsgBoxStyle), SessionSettings.Value)
        Else
            Dim STK As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(32356))
            STK(EmbeddedData.ReadInt32(32360)) = StringTable.GetString2(194398)
            STK(EmbeddedData.ReadInt32(32364)) = Alici_ADRESLR
            STK(EmbeddedData.ReadInt32(32368)) = StringTable.GetString2(194690)
            STK(EmbeddedData.ReadInt32(32372)) = Alici_ADRESLR
            STK(EmbeddedData.ReadInt32(32376)) = StringTable.GetString2(43269)
            Sorgu = Cobalt.Concat(STK)
            DK = AppStartup.ExecuteCommand(Sorgu, CType(EmbeddedData.ReadInt32(32380), AccessFlags.DbConnection), "", EmbeddedData.ReadInt32(32384), "", Nothing, "", DefaultOptions.Value)
            If If(DK < EmbeddedData.ReadInt32(32388), 1, 0) = EmbeddedData.ReadInt32(32392) Then
                MessageBoxHelper.ShowMessage(StringTable.GetString2(195422), CType(EmbeddedData.ReadInt32(32396), MsgBoxStyle), SessionSettings.Value)
                For k = RowCounter.GetCount(GridView1) - EmbeddedData.ReadInt32(32400) To EmbeddedData.ReadInt32(32416) Step EmbeddedData.ReadInt32(32412)
                    If PopoverHost.AreEqual(NettleHolder.GetCellValue(GridView1, k, StringTable.GetString2(112392)), EmbeddedData.ReadInt32(32404) <> 0, EmbeddedData.ReadInt32(32408) <> 0) Then InstanceHolder183.DeleteRow(GridView1, k)
                Next
            Else
                PageScraper.RunGuarded(StringTable.GetString2(195533), Sorgu, Nothing, ErrorHolder.Error)
            End If
        End If
    End Sub
    Private Sub ToggleSelection(sender As Object, e As EventArgs)
        Dim tik_Var As Boolean
        Dim j As Integer
        If SharedHolder048.Compare(ProtectedInstanceHolder071.GetText(selectButton), StringTable.GetString2(110503), EmbeddedData.ReadInt32(32420) <> 0) = EmbeddedData.ReadInt32(32424) Then
            SharedHolder53.SetText(selectButton, StringTable.GetString2(195586))
            tik_Var = EmbeddedData.ReadInt32(32428) <> 0
        Else
            SharedHolder53.SetText(selectButton, StringTable.GetString2(110503))
            tik_Var = EmbeddedData.ReadInt32(32432) <> 0
        End If
        For j = EmbeddedData.ReadInt32(32436) To RowCounter.GetCount(GridView1) - EmbeddedData.ReadInt32(32440) Step EmbeddedData.ReadInt32(32444)
            SessionTokens.SetCellValue(GridView1, j, StringTable.GetString2(112392), tik_Var)
        Next
    End Sub
End Class
