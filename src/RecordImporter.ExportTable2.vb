Partial Public NotInheritable Class RecordImporter

    Public Shared Function ImportDocuments(Dosya As PageScraper.Report, BELGE_TURU As String, SIRADAKI_DOSYA_NO As String, TABLO As DataTable, TABLO_ALANI As String) As Boolean
        Throw New NotSupportedException("RecordImporter.ImportDocuments: the SQL that imports this part of the report is not part of the program's source.")
    End Function

    Public Shared Function ExportTable2(Dosya As PageScraper.Report, BELGE_TURU As String, SIRADAKI_DOSYA_NO As String, TABLO As DataTable, TABLO_ALANI As String) As Boolean
        Dim ilkDeger As String
        Dim ikinciDeger As String = Nothing
        Dim ucuncuDeger As String
        Dim alici As String
        Dim ayiklanan As String
        Dim sorguTablosu As DataTable
        Dim parcalar As String()

        Dim Dizi As String() = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(188984))
        Try
            If SharedHolder83.Invoke(Dosya.IssuedOn, SingletonHolder32.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(TABLO), EmbeddedData.ReadInt32(188988)), ResourceStrings2.GetString2(88375)), EmbeddedData.ReadInt32(188992) <> 0) Then
                ShowWarnings = EmbeddedData.ReadInt32(188996) <> 0
            Else
                ShowWarnings = EmbeddedData.ReadInt32(189000) <> 0
            End If

            ayiklanan = CommandKind.Extract(BELGE_TURU, ResourceStrings2.GetString2(756169), ResourceStrings2.GetString2(756196), EmbeddedData.ReadInt32(189004), EmbeddedData.ReadInt32(189008) <> 0, "", EmbeddedData.ReadInt32(189012) <> 0)
            alici = Dosya.Recipient

            If ShowWarnings Then
                If ProtectedHolder97.Apply(ayiklanan) < EmbeddedData.ReadInt32(189016) Then
                    ilkDeger = ayiklanan
                    ikinciDeger = TypeHolder78.Apply(TypeHolder106.Apply(CommandKind.Extract(BELGE_TURU, ResourceStrings2.GetString2(753298), ResourceStrings2.GetString2(384121), EmbeddedData.ReadInt32(189020), EmbeddedData.ReadInt32(189024) <> 0, "", EmbeddedData.ReadInt32(189028) <> 0)), ResourceStrings2.GetString2(35428), "")
                    If SlotHolder011.Invoke(ikinciDeger, ResourceStrings2.GetString2(756229), CType(EmbeddedData.ReadInt32(189032), CompareMethod)) Then
                        ucuncuDeger = TypeHolder78.Apply(TypeHolder106.Apply(CommandKind.Extract(ikinciDeger, ResourceStrings2.GetString2(753480), ResourceStrings2.GetString2(400149), EmbeddedData.ReadInt32(189036), EmbeddedData.ReadInt32(189040) <> 0, "", EmbeddedData.ReadInt32(189044) <> 0)), ResourceStrings2.GetString2(35428), "")
                    Else
                        ucuncuDeger = TypeHolder78.Apply(TypeHolder106.Apply(CommandKind.Extract(ikinciDeger, ResourceStrings2.GetString2(753480), "", EmbeddedData.ReadInt32(189048), EmbeddedData.ReadInt32(189052) <> 0, "", EmbeddedData.ReadInt32(189056) <> 0)), ResourceStrings2.GetString2(35428), "")
                    End If

                    sorguTablosu = AppStartup.QueryTable(TextFormatter.Invoke(ResourceStrings2.GetString2(753550), CommandKind.CleanText(ilkDeger), ResourceStrings2.GetString2(35428)), CType(EmbeddedData.ReadInt32(189060), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(189064))
                    If PhotoHolder117.Apply(SharedInstanceHolder062.Apply(sorguTablosu)) = EmbeddedData.ReadInt32(189068) Then
                        ayiklanan = PhotoHolder080.Apply(PrintSettings.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(sorguTablosu), EmbeddedData.ReadInt32(189072)), EmbeddedData.ReadInt32(189076)))
                    Else
                        sorguTablosu = AppStartup.QueryTable(SharedHolder432.Invoke(ResourceStrings2.GetString2(753657), CommandKind.CleanText(alici), ResourceStrings2.GetString2(754996), InstanceHolder02.Invoke(CInt(PageScraper.Classify(ucuncuDeger, "")))), CType(EmbeddedData.ReadInt32(189080), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(189084))
                        If PhotoHolder117.Apply(SharedInstanceHolder062.Apply(sorguTablosu)) = EmbeddedData.ReadInt32(189088) Then
                            ayiklanan = PhotoHolder080.Apply(PrintSettings.Apply(ColumnAccessor.Apply(SharedInstanceHolder062.Apply(sorguTablosu), EmbeddedData.ReadInt32(189092)), EmbeddedData.ReadInt32(189096)))
                        End If
                    End If
                Else
                    ikinciDeger = TypeHolder78.Apply(TypeHolder106.Apply(CommandKind.Extract(BELGE_TURU, ResourceStrings2.GetString2(753298), ResourceStrings2.GetString2(756244), EmbeddedData.ReadInt32(189100), EmbeddedData.ReadInt32(189104) <> 0, "", EmbeddedData.ReadInt32(189108) <> 0)), ResourceStrings2.GetString2(35428), "")
                End If
            End If

            parcalar = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(189116))
            parcalar(EmbeddedData.ReadInt32(189120)) = ResourceStrings2.GetString2(108629)
            parcalar(EmbeddedData.ReadInt32(189124)) = ikinciDeger
            parcalar(EmbeddedData.ReadInt32(189128)) = ResourceStrings2.GetString2(753845)
            parcalar(EmbeddedData.ReadInt32(189132)) = CommandKind.CleanText(ayiklanan)
            parcalar(EmbeddedData.ReadInt32(189136)) = ResourceStrings2.GetString2(108742)
            parcalar(EmbeddedData.ReadInt32(189140)) = InstanceHolder02.Invoke(Dosya.Number)
            Dizi(EmbeddedData.ReadInt32(189112)) = Cobalt.Invoke(parcalar)

            _resultCode = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(189144), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(189148), "", Nothing, ResourceStrings2.GetString2(754370), Dizi)

            If _resultCode < EmbeddedData.ReadInt32(189152) Then
                Return EmbeddedData.ReadInt32(189156) <> 0
            End If
        Catch ex As Exception
            CommandKind.RunGuarded(NickelHolder.Invoke(ResourceStrings2.GetString2(751467), Dosya.Subject), BELGE_TURU, ExportContext.AuthCredentials.Saved, ExportContext.AuthCredentials.Current, Nothing, ErrorHolder.Error)
            If PhotoHolder046.Invoke() Then
                InstanceHolder12.Invoke()
            Else
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(756283), CType(EmbeddedData.ReadInt32(189160), MsgBoxStyle), SessionSettings.Value)
            End If
            Return EmbeddedData.ReadInt32(189164) <> 0
        End Try

        Return EmbeddedData.ReadInt32(189168) <> 0
    End Function
End Class
