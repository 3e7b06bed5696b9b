' Loads a list of firms at startup and lets the user search building records across every firm's
' database at once. The Shown handler fills G_List_Firma and CompanyList from a text file. The
' search handler runs one query per firm in that dictionary, reusing a shared filter, and merges
' the results into one grid. Double-clicking a result uses the dictionary's order again to point
' ExportContext.AktifBaglanti at the right firm before the detail form opens.
Imports System.IO
Imports DURU_Helper

Public NotInheritable Class BuildingInfoForm
    ''' <summary>
    ''' Maps each firm key read from the file to the full name fetched for it; the order in which
    ''' keys are enumerated is what FIRMA_NO values refer to.
    ''' </summary>
    Dim G_List_Firma As New Dictionary(Of String, String)
#Region "Inis"
    Private Sub BuildingInfoForm_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim GecenSayi As Integer
        Dim DosyaAdi As String = Application.StartupPath & "\Tam_Adlar.txt"
        VersionLabel.Text = Bil.LabelSürüm
        Me.AcceptButton = SearchButton
        Try
            If CommandKind.FileExists(DosyaAdi) Then
                Using oReader As New StreamReader(DosyaAdi)
                Dim Baslik As String = oReader.ReadLine
                ' The file must start with the "[FIRMALAR]" header; otherwise the message is shown
                ' and End terminates the application.
                If Baslik <> "[FIRMALAR]" Then
                    MsgBox("Firma listesi txt dosyası bulunamadı. Lütfen Programı Sıfırlayınız.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                    End
                    Exit Sub
                End If
                Dim Sonraki As String = oReader.ReadLine
                ' Each pass reads a guard line into Sonraki and the next line into Oku, so firm
                ' keys are taken from every second line after the header, and the loop stops at
                ' end of file or at the first empty guard line.
                Do While Sonraki IsNot Nothing And Sonraki <> ""
                    Dim Oku As String = oReader.ReadLine
                    If Oku IsNot Nothing And Oku <> "" Then
                        Try
                            ' Add runs before Items.Add, so a duplicate key throws, is swallowed,
                            ' and is left out of both the dictionary and the list.
                            G_List_Firma.Add(Oku, AppStartup.FetchContent("FIRMALAR", "TAM_ADI", Oku, Oku))
                            CompanyList.Items.Add(AppStartup.FetchContent("FIRMALAR", "TAM_ADI", Oku, Oku))
                        Catch ex As Exception
                        End Try
                    End If
                    Sonraki = oReader.ReadLine
                Loop
                End Using
                CompanyList.SelectedIndex = GecenSayi
            Else
                MsgBox("Firma listesi txt dosyası bulunamadı. Lütfen Programı Sıfırlayınız.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
                End
                Exit Sub
            End If
            If GecenSayi > 0 Then
                CompanyList.SelectedIndex = GecenSayi - 1
            Else
                CompanyList.SelectedIndex = 0
            End If
        Catch Ex As Exception
            MsgBox("Firma listesi txt dosyası bulunamadı. Lütfen Programı Sıfırlayınız.", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly)
            End
        End Try
    End Sub
#End Region

#Region "Tamami"
    Private Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        Dim M_ConnSrc As String = ""
        Dim Firma As String = ""
        Dim MyTable As New DataTable
        Dim Kriter As String = ""
        Dim FirmaTablo As DataTable
        Dim Sayi As Integer
        Dim Mysql As String
        If BuildingNoEdit.Text <> "" Then
            ' Val turns non-numeric text into 0, so "12a" filters on YIBF_NO=12.
            Kriter += IIf(Kriter <> "", " AND ", "") & "YIBF_NO=" & Val(BuildingNoEdit.Text)
        End If
        If PapEdit.Text <> "" Then
            ' Doubling quotes keeps a typed apostrophe inside the SQL literal; PAP matches as a
            ' prefix, while the other text fields match anywhere.
            Kriter += IIf(Kriter <> "", " AND ", "") & "PAP like '" & Replace(PapEdit.Text, "'", "''") & "%'"
        End If
        If OwnerEdit.Text <> "" Then
            Kriter += IIf(Kriter <> "", " AND ", "") & "YAPI_SAHIBI like '%" & Replace(OwnerEdit.Text, "'", "''") & "%'"
        End If
        If ContractorEdit.Text <> "" Then
            Kriter += IIf(Kriter <> "", " AND ", "") & "YAPI_MUTEAHHIT like '%" & Replace(ContractorEdit.Text, "'", "''") & "%'"
        End If
        If BuildingAddressEdit.Text <> "" Then
            Kriter += IIf(Kriter <> "", " AND ", "") & "YAPI_ADRESI like '%" & Replace(BuildingAddressEdit.Text, "'", "''") & "%'"
        End If
        If PersonnelEdit.Text <> "" Then
            Kriter += IIf(Kriter <> "", " AND ", "") & "YAPI_PERSONEL like '%" & Replace(PersonnelEdit.Text, "'", "''") & "%'"
        End If
        For Each item As KeyValuePair(Of String, String) In G_List_Firma
            Sayi += 1
            Firma = item.Key
            ' With building number 123 and owner "Ali", the filter is "YIBF_NO=123 AND YAPI_SAHIBI
            ' like '%Ali%'"; with no inputs, "1=1" returns every row.
            Mysql = "Select " & Sayi & " As FIRMA_NO, '" & Replace(item.Value, "'", "''") & "' As FIRMA, SIRA_NO,YIBF_NO,PAP,YAPI_SAHIBI,YAPI_MUTEAHHIT,YAPI_ADRESI,YAPI_PERSONEL From YIBF_BILGILERI Where " & IIf(Kriter <> "", Kriter, "1=1")
            ' Each firm's connection string is the base one with "Yapi2018" replaced by the firm
            ' key; after the loop, AktifBaglanti holds the last firm's string.
            M_ConnSrc = ExportContext.Baglanti.Replace("Yapi2018", item.Key)
            ExportContext.AktifBaglanti = M_ConnSrc
            FirmaTablo = AppStartup.QueryTable(Mysql, CommandKind.DbConnection.OleDb, M_ConnSrc, 0)
            If FirmaTablo.Rows.Count > 0 Then MyTable.Merge(FirmaTablo)
        Next
        RecordsGrid.DataSource = MyTable
        ' SIRA_NO stays in the data so the double-click handler can pass it to the detail form.
        RecordsView.Columns("SIRA_NO").Visible = False
    End Sub

    Private Sub RecordsView_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RecordsView.DoubleClick
        ' The row's FIRMA_NO is its firm's 1-based place in G_List_Firma, so the detail reads that firm's database.
        ExportContext.AktifBaglanti = ExportContext.Baglanti.Replace("Yapi2018", G_List_Firma.Keys.ElementAt(CInt(RecordsView.GetFocusedRowCellValue("FIRMA_NO")) - 1))
        CommandKind.ShowRecord(New RecordDetailForm, CStr(RecordsView.GetFocusedRowCellValue("SIRA_NO")))
    End Sub

    Private Sub CompanyList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CompanyList.DoubleClick
        ' The list's 1-based position is passed as the record number to show.
        CommandKind.ShowRecord(New RecordDetailForm, CStr(CompanyList.SelectedIndex + 1))
    End Sub
#End Region
End Class
