' Handles bar item clicks on the host form by reading the clicked item's text and calling
' SharedInstanceHolder035 on HostComponent. OpenSelectedRecord treats the text as an account group
' code and opens a matching dialog modally with an ID read from AccountGroupView, or PageScraper
' for other codes. OnItemClicked runs the text as a command. The first handler swallows errors,
' while the second rethrows them.
Partial NotInheritable Class ComponentHostForm
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub OpenSelectedRecord(sender As Object, e As EventArgs)
        Try
            SharedInstanceHolder035.Invoke(HostComponent)
            ' The plain EventArgs is cast to ItemClickEventArgs first, and the item's text is the
            ' code that picks a branch below.
            Dim Hesapgurupkodu As String = DefaultHolder55.ToText(SlotHolder003.Invoke(BarButtonItemCaster2.ToBarButtonItem(PhotoHolder120.Invoke(ItemClickEventArgsCaster.Cast(e)))))
            ' The column name comes from StringTable, and every branch receives this ID.
            Dim HesapgurupID As Int32 = InstanceHolder70.Convert2(ProtectedInstanceHolder026.Invoke(AccountGroupView, StringTable.GetString(16747)))
            ' Only the exact codes listed get their own dialog, and any other text, including an
            ' empty one, falls to Case Else.
            Select Case Hesapgurupkodu
            'Nakit Hesabı
                Case "100"
                    Dim Nakit1 As New DataEntryForm(EmbeddedData.ReadInt32(90652), HesapgurupID)
                    Nakit1.ShowDialog(Me)
                    ' ShowDialog blocks, so TypeHolder123 gets each form only after it closes.
                    TypeHolder123.Invoke(Nakit1)
                'Kredi Kartı Hesabı
                Case "101"
                    Dim K = New ImageImportForm(EmbeddedData.ReadInt32(90664), HesapgurupID)
                    K.ShowDialog(Me)
                    TypeHolder123.Invoke(K)
                'Banka Hesabı
                Case "102"
                    Dim Y = New SampleReportForm(EmbeddedData.ReadInt32(90676), HesapgurupID)
                    Y.ShowDialog(Me)
                    TypeHolder123.Invoke(Y)
                'Cari Hesabı
                Case "120"
                    ' Unlike the other branches, this one converts the ID through InstanceHolder02
                    ' and passes extra arguments.
                    Dim Cr As New DataEntryForm2(EmbeddedData.ReadInt32(90688), InstanceHolder02.ToValue(HesapgurupID), EmbeddedData.ReadInt32(90692), EmbeddedData.ReadInt32(90696), "", Nothing)
                    Cr.ShowDialog(Me)
                    TypeHolder123.Invoke(Cr)
                'Personel Hesabı
                Case "136"
                    Dim Personel As New NoteEditForm(EmbeddedData.ReadInt32(90708), HesapgurupID)
                    Personel.ShowDialog(Me)
                    TypeHolder123.Invoke(Personel)
                'Personel Kredisi Hesabı
                Case "137"
                    Dim Pers As New EntryDialog(EmbeddedData.ReadInt32(90720), HesapgurupID)
                    Pers.ShowDialog(Me)
                    TypeHolder123.Invoke(Pers)
                'Taşıt Hesabı
                Case "254"
                    Dim Ta = New ConfigurationForm(EmbeddedData.ReadInt32(90732), HesapgurupID)
                    Ta.ShowDialog(Me)
                    TypeHolder123.Invoke(Ta)
            'Kasa Hesabı/ Banka Posu Hesapları/Gib Bekl,Dnm.Verg. Hesapları
                Case Else
                    ' The ID is multiplied by an embedded factor here, and the code is passed
                    ' along.
                    PageScraper.ShowDatabaseDialog(HesapgurupID * EmbeddedData.ReadInt32(90736), Hesapgurupkodu, Me, EmbeddedData.ReadInt32(90740))
            End Select
        Catch ex As Exception
            ' The error is recorded but not rethrown.
            InstanceHolder252.SetError(ex)
            SharedInstanceHolder121.Reset()
        End Try
    End Sub

    Private Sub OnItemClicked(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
        Try
            ' The command runs before HostComponent is touched, the reverse of OpenSelectedRecord.
            Me.RunCommand(DefaultHolder55.ToText(SlotHolder003.Invoke(BarButtonItemCaster2.ToBarButtonItem(PhotoHolder120.Invoke(e)))))
            SharedInstanceHolder035.Invoke(HostComponent)
        Catch ex As Exception
            ExceptionReporter.LogException(ex, Me, sender, e)
            ' Rethrowing after logging passes the failure on to the caller.
            Throw
        End Try
    End Sub

End Class
