Partial Public NotInheritable Class RecordImporter

  Public Shared Function TryImport(ByVal report As PageScraper.Report, ByVal content As String, ByVal source As String, ByVal table As DataTable, ByVal tag As String) As Boolean
    Dim contentFormat As PageScraper.ContentFormat
    Dim firstValue As String
    Dim extraValue As String
    Dim formatCode As Integer
    Dim lookupTable As DataTable
    Dim resultTable As DataTable

    Dim commandLines() As String = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(187836))
    Dim parts() As String
    Dim condition As Boolean
    Try
      condition = SharedHolder83.AreEqual(report.IssuedOn, SingletonHolder32.GetItem(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(187840)), ResourceStrings2.GetString2(88375)), EmbeddedData.ReadInt32(187844) <> 0)
      If condition Then
        ShowWarnings = EmbeddedData.ReadInt32(187848) <> 0
      Else
        ShowWarnings = EmbeddedData.ReadInt32(187852) <> 0
      End If

      Dim recipient As String = report.Recipient
      Dim recordId As String = AccessFlags.ExtractBetween(content, ResourceStrings2.GetString2(752080), ResourceStrings2.GetString2(753229), EmbeddedData.ReadInt32(187856), EmbeddedData.ReadInt32(187860) <> 0, "", EmbeddedData.ReadInt32(187864) <> 0)
      Dim sourceText As String = TypeHolder78.ReplaceText(TypeHolder78.ReplaceText(AccessFlags.ExtractBetween(content, ResourceStrings2.GetString2(753298), ResourceStrings2.GetString2(753335), EmbeddedData.ReadInt32(187868), EmbeddedData.ReadInt32(187872) <> 0, "", EmbeddedData.ReadInt32(187876) <> 0), ResourceStrings2.GetString2(35428), ""), ResourceStrings2.GetString2(753374), "")

      condition = SlotHolder011.IsMatch(sourceText, ResourceStrings2.GetString2(753381), CType(EmbeddedData.ReadInt32(187880), CompareMethod))
      If condition Then
        firstValue = TypeHolder106.TrimText(AccessFlags.ExtractBetween(sourceText, ResourceStrings2.GetString2(753408), ResourceStrings2.GetString2(461453), EmbeddedData.ReadInt32(187884), EmbeddedData.ReadInt32(187888) <> 0, "", EmbeddedData.ReadInt32(187892) <> 0))
      Else
        firstValue = TypeHolder106.TrimText(AccessFlags.ExtractBetween(sourceText, ResourceStrings2.GetString2(753408), ResourceStrings2.GetString2(753417), EmbeddedData.ReadInt32(187896), EmbeddedData.ReadInt32(187900) <> 0, "", EmbeddedData.ReadInt32(187904) <> 0))
      End If

      Dim secondValue As String = AccessFlags.ExtractBetween(sourceText, ResourceStrings2.GetString2(753428), ResourceStrings2.GetString2(753459), EmbeddedData.ReadInt32(187908), EmbeddedData.ReadInt32(187912) <> 0, "", EmbeddedData.ReadInt32(187916) <> 0)
      Dim thirdValue As String = AccessFlags.ExtractBetween(sourceText, ResourceStrings2.GetString2(753480), ResourceStrings2.GetString2(753499), EmbeddedData.ReadInt32(187920), EmbeddedData.ReadInt32(187924) <> 0, "", EmbeddedData.ReadInt32(187928) <> 0)

      condition = SlotHolder011.IsMatch(sourceText, ResourceStrings2.GetString2(753516), CType(EmbeddedData.ReadInt32(187932), CompareMethod))
      If condition Then
        extraValue = TypeHolder106.TrimText(AccessFlags.ExtractBetween(sourceText, ResourceStrings2.GetString2(752261), "", EmbeddedData.ReadInt32(187936), EmbeddedData.ReadInt32(187940) <> 0, "", EmbeddedData.ReadInt32(187944) <> 0))
      Else
        extraValue = TypeHolder106.TrimText(AccessFlags.ExtractBetween(sourceText, ResourceStrings2.GetString2(753539), "", EmbeddedData.ReadInt32(187948), EmbeddedData.ReadInt32(187952) <> 0, "", EmbeddedData.ReadInt32(187956) <> 0))
      End If

      formatCode = CInt(PageScraper.Classify(thirdValue, secondValue))

      condition = SharedHolder048.CompareText(recordId, firstValue, EmbeddedData.ReadInt32(187960) <> 0) = EmbeddedData.ReadInt32(187964) And ProtectedHolder97.GetLength(recordId) < EmbeddedData.ReadInt32(187968)
      If condition Then
        lookupTable = AppStartup.QueryTable(TextFormatter.Combine(ResourceStrings2.GetString2(753550), firstValue, ResourceStrings2.GetString2(35428)), CType(EmbeddedData.ReadInt32(187972), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(187976))
        condition = PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(lookupTable)) = EmbeddedData.ReadInt32(187980)
        If condition Then
          recordId = PhotoHolder080.ToText(PrintSettings.GetField(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(lookupTable), EmbeddedData.ReadInt32(187984)), EmbeddedData.ReadInt32(187988)))
        Else
          lookupTable = AppStartup.QueryTable(TextFormatter.Combine(ResourceStrings2.GetString2(753657), CommandKind.CleanText(recipient), ResourceStrings2.GetString2(35428)), CType(EmbeddedData.ReadInt32(187992), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(187996))
          condition = PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(lookupTable)) = EmbeddedData.ReadInt32(188000)
          If condition Then
            recordId = PhotoHolder080.ToText(PrintSettings.GetField(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(lookupTable), EmbeddedData.ReadInt32(188004)), EmbeddedData.ReadInt32(188008)))
          End If
        End If
      End If

      contentFormat = PageScraper.Classify(secondValue, EmbeddedData.ReadInt32(188012) <> 0, PageScraper.Classify(thirdValue, ""))

      condition = PhotoHolder046.IsDebuggerAttached()
      If condition Then
        resultTable = AppStartup.QueryTable(TextFormatter.Combine(ResourceStrings2.GetString2(753764), CommandKind.CleanText(recordId), ResourceStrings2.GetString2(35428)), CType(EmbeddedData.ReadInt32(188016), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(188020))
      End If

      parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(188028))
      parts(EmbeddedData.ReadInt32(188032)) = ResourceStrings2.GetString2(108629)
      parts(EmbeddedData.ReadInt32(188036)) = sourceText
      parts(EmbeddedData.ReadInt32(188040)) = ResourceStrings2.GetString2(753845)
      parts(EmbeddedData.ReadInt32(188044)) = CommandKind.CleanText(recordId)
      parts(EmbeddedData.ReadInt32(188048)) = ResourceStrings2.GetString2(753866)
      parts(EmbeddedData.ReadInt32(188052)) = InstanceHolder02.NumberToText(report.Number)
      commandLines(EmbeddedData.ReadInt32(188024)) = Cobalt.Join(parts)

      parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(188060))
      parts(EmbeddedData.ReadInt32(188064)) = ResourceStrings2.GetString2(753891)
      parts(EmbeddedData.ReadInt32(188068)) = CommandKind.CleanText(recordId)
      parts(EmbeddedData.ReadInt32(188072)) = ResourceStrings2.GetString2(754014)
      parts(EmbeddedData.ReadInt32(188076)) = CommandKind.CleanText(recipient)
      parts(EmbeddedData.ReadInt32(188080)) = ResourceStrings2.GetString2(754045)
      parts(EmbeddedData.ReadInt32(188084)) = CommandKind.CleanText(recordId)
      parts(EmbeddedData.ReadInt32(188088)) = ResourceStrings2.GetString2(40244)
      parts(EmbeddedData.ReadInt32(188092)) = firstValue
      parts(EmbeddedData.ReadInt32(188096)) = ResourceStrings2.GetString2(40244)
      parts(EmbeddedData.ReadInt32(188100)) = CommandKind.CleanText(recipient)
      parts(EmbeddedData.ReadInt32(188104)) = ResourceStrings2.GetString2(40244)
      parts(EmbeddedData.ReadInt32(188108)) = secondValue
      parts(EmbeddedData.ReadInt32(188112)) = ResourceStrings2.GetString2(40244)
      parts(EmbeddedData.ReadInt32(188116)) = InstanceHolder02.NumberToText(CInt(PageScraper.Classify(secondValue, EmbeddedData.ReadInt32(188120) <> 0, PageScraper.Classify(thirdValue, secondValue))))
      parts(EmbeddedData.ReadInt32(188124)) = ResourceStrings2.GetString2(40244)
      parts(EmbeddedData.ReadInt32(188128)) = secondValue
      parts(EmbeddedData.ReadInt32(188132)) = ResourceStrings2.GetString2(40244)
      parts(EmbeddedData.ReadInt32(188136)) = InstanceHolder02.NumberToText(CInt(PageScraper.Classify(thirdValue, secondValue)))
      parts(EmbeddedData.ReadInt32(188140)) = ResourceStrings2.GetString2(40244)
      parts(EmbeddedData.ReadInt32(188144)) = extraValue
      parts(EmbeddedData.ReadInt32(188148)) = ResourceStrings2.GetString2(754339)
      parts(EmbeddedData.ReadInt32(188152)) = AccessFlags.FormatValue(report.IssuedOn, ResourceStrings2.GetString2(19945))
      parts(EmbeddedData.ReadInt32(188156)) = ResourceStrings2.GetString2(18070)
      commandLines(EmbeddedData.ReadInt32(188056)) = Cobalt.Join(parts)

      _resultCode = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(188160), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(188164), "", Nothing, ResourceStrings2.GetString2(754370), commandLines)

      condition = _resultCode < EmbeddedData.ReadInt32(188168)
      If condition Then
        Return EmbeddedData.ReadInt32(188172) <> 0
      End If
    Catch ex As Exception
      AccessFlags.ReportError(NickelHolder.Join2(ResourceStrings2.GetString2(751467), report.Subject), content, ExportContext.AuthCredentials.UserName, ExportContext.AuthCredentials.Password, Nothing, ErrorHolder.Error)
      condition = PhotoHolder046.IsDebuggerAttached()
      If condition Then
        InstanceHolder12.Run()
      Else
        MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(754385), CType(EmbeddedData.ReadInt32(188176), MsgBoxStyle), SessionSettings.Value)
      End If
      Return EmbeddedData.ReadInt32(188180) <> 0
    End Try
    Return EmbeddedData.ReadInt32(188184) <> 0
  End Function

End Class
