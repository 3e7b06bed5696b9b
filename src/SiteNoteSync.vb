Imports System.ServiceModel
Imports SelroTor.ServisYapDenMobil

Partial Public NotInheritable Class SiteNoteSync
    ''' <summary>
    ''' Every service call in this class builds its endpoint from this address. It is looked up
    ''' once, when the class is first used.
    ''' </summary>
    Shared EndpointUrl As String = ResourceStrings2.GetString2(527005)
    Shared ServiceKey As String = ResourceStrings2.GetString2(527143)
    ''' <summary>
    ''' Reads a stored id from a local query and passes it to the service list call that matches
    ''' kind. Each returned entry becomes one command string, and all of them are run in a single
    ''' ExecuteCommand call. The normal path returns a stored-number comparison. After a handled
    ''' failure it returns the never-assigned function variable, which is False for a Boolean.
    ''' </summary>
    Public Shared Function SyncMasterData(ByVal kind As Severity) As Boolean
        Dim binding As BasicHttpBinding = Nothing
        Dim lastRecords As DataTable = Nothing
        Dim address As EndpointAddress = Nothing
        Dim rowIndex As Integer
        Dim lastId As Integer
        Dim affected As Integer
        Dim client As ServerServiceClient = Nothing
        Dim firmResult As SonucOfArrayOfBetonFirmaOF0CRfDP = Nothing
        Dim firmRows As String() = Nothing
        Dim firm As BetonFirma = Nothing
        Dim labResult As SonucOfArrayOfLaboratuvarOF0CRfDP = Nothing
        Dim labRows As String() = Nothing
        Dim lab As Laboratuvar = Nothing
        Dim networkError As Exception = Nothing
        Try
            ' rowIndex is the slot for the first generated row and starts from a stored number
            ' rather than zero. The row arrays below are sized as the entry count plus another
            ' stored offset, so these two numbers must stay consistent or the loop runs past the
            ' end of the array.
            rowIndex = EmbeddedData.ReadInt32(145628)
            ' The client is built from the shared binding factory and EndpointUrl. The Finally
            ' block closes it on every exit, including the early return below.
            binding = PathHost.CreateBinding()
            address = EndpointAddressFactory.Create(EndpointUrl)
            client = New ServerServiceClient(binding, address)
            ' The result of this local query supplies lastId. It must come before the service call
            ' because lastId is one of that call's arguments.
            lastRecords = AppStartup.QueryTable(ResourceStrings2.GetString2(500485), CType(EmbeddedData.ReadInt32(145632), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(145636))
            Try
                Dim parts As String()
                ' lastId is read from a fixed row and cell only when the query's row count equals
                ' a stored number. Any other count shows a message and returns early, and no
                ' service call is made.
                If PhotoHolder117.Count(SharedInstanceHolder062.Rows(lastRecords)) = EmbeddedData.ReadInt32(145640) Then
                    lastId = CommandKind.ToInteger(DefaultHolder55.GetValue(PrintSettings.GetCell(ColumnAccessor.GetRow(SharedInstanceHolder062.Rows(lastRecords), EmbeddedData.ReadInt32(145644)), EmbeddedData.ReadInt32(145648))))
                Else
                    MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(500542), CType(EmbeddedData.ReadInt32(145652), MsgBoxStyle), SessionSettings.Value)
                    Return EmbeddedData.ReadInt32(145656) <> 0
                End If
                ' The branch depends on the enum's integer value minus a stored offset. A kind
                ' that maps to neither 0 nor 1 calls nothing and falls through to the normal
                ' return.
                Select Case CInt(kind) - EmbeddedData.ReadInt32(145660)
                    Case 0
                        firmResult = New SonucOfArrayOfBetonFirmaOF0CRfDP
                        firmResult = client.BetonFirmaList(ResourceStrings2.GetString2(195773), ResourceStrings2.GetString2(500752), lastId)
                        ' When Basarili is false, no rows are written and no message appears, but
                        ' the method still reaches the normal return.
                        If firmResult.Basarili Then
                            firmRows = StringArrayFactory.CreateArray(CInt(BetonFirmaArrayHelper.GetLength(firmResult.Deger)) + EmbeddedData.ReadInt32(145664))
                            For Each firm In firmResult.Deger
                                ' Each row is built by interleaving fixed resource fragments with
                                ' entry values. kind and Id each appear three times, Adi twice and
                                ' IlId once, and the slot positions come from stored numbers.
                                parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(145672))
                                parts(EmbeddedData.ReadInt32(145676)) = ResourceStrings2.GetString2(500777)
                                parts(EmbeddedData.ReadInt32(145680)) = InstanceHolder02.ToText(CInt(kind))
                                parts(EmbeddedData.ReadInt32(145684)) = ResourceStrings2.GetString2(500911)
                                parts(EmbeddedData.ReadInt32(145688)) = IdFormatter.Format(firm.Id)
                                parts(EmbeddedData.ReadInt32(145692)) = ResourceStrings2.GetString2(500938)
                                parts(EmbeddedData.ReadInt32(145696)) = firm.Adi
                                parts(EmbeddedData.ReadInt32(145700)) = ResourceStrings2.GetString2(62809)
                                parts(EmbeddedData.ReadInt32(145704)) = InstanceHolder02.ToText(CInt(kind))
                                parts(EmbeddedData.ReadInt32(145708)) = ResourceStrings2.GetString2(36914)
                                parts(EmbeddedData.ReadInt32(145712)) = IdFormatter.Format(firm.IlId)
                                parts(EmbeddedData.ReadInt32(145716)) = ResourceStrings2.GetString2(36914)
                                parts(EmbeddedData.ReadInt32(145720)) = IdFormatter.Format(firm.Id)
                                parts(EmbeddedData.ReadInt32(145724)) = ResourceStrings2.GetString2(501088)
                                parts(EmbeddedData.ReadInt32(145728)) = firm.Adi
                                parts(EmbeddedData.ReadInt32(145732)) = ResourceStrings2.GetString2(501191)
                                parts(EmbeddedData.ReadInt32(145736)) = InstanceHolder02.ToText(CInt(kind))
                                parts(EmbeddedData.ReadInt32(145740)) = ResourceStrings2.GetString2(500911)
                                parts(EmbeddedData.ReadInt32(145744)) = IdFormatter.Format(firm.Id)
                                ' Cobalt.Concat joins the pieces into one string, and that string
                                ' fills one slot of the batch passed to ExecuteCommand.
                                firmRows(rowIndex) = Cobalt.Concat(parts)
                                rowIndex += EmbeddedData.ReadInt32(145748)
                            Next
                            ' The whole batch goes in one call, together with a further resource
                            ' fragment. The returned count is then compared with a stored
                            ' threshold.
                            affected = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(145756), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(145760), "", Nothing, ResourceStrings2.GetString2(501218), firmRows)
                            ' A low count only shows a message. The method's return value is not
                            ' changed.
                            If affected < EmbeddedData.ReadInt32(145764) Then
                                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(501239), CType(EmbeddedData.ReadInt32(145768), MsgBoxStyle), SessionSettings.Value)
                            End If
                        End If
                    ' The laboratory branch mirrors the firm branch piece for piece, so any change
                    ' to the row layout has to be made in both branches.
                    Case 1
                        labResult = New SonucOfArrayOfLaboratuvarOF0CRfDP
                        labResult = client.LaboratuvarList(ResourceStrings2.GetString2(195773), ResourceStrings2.GetString2(500752), lastId)
                        If labResult.Basarili Then
                            labRows = StringArrayFactory.CreateArray(CInt(LaboratuvarArrayHelper.GetLength(labResult.Deger)) + EmbeddedData.ReadInt32(145772))
                            For Each lab In labResult.Deger
                                parts = StringArrayFactory.CreateArray(EmbeddedData.ReadInt32(145780))
                                parts(EmbeddedData.ReadInt32(145784)) = ResourceStrings2.GetString2(500777)
                                parts(EmbeddedData.ReadInt32(145788)) = InstanceHolder02.ToText(CInt(kind))
                                parts(EmbeddedData.ReadInt32(145792)) = ResourceStrings2.GetString2(500911)
                                parts(EmbeddedData.ReadInt32(145796)) = IdFormatter.Format(lab.Id)
                                parts(EmbeddedData.ReadInt32(145800)) = ResourceStrings2.GetString2(500938)
                                parts(EmbeddedData.ReadInt32(145804)) = lab.Adi
                                parts(EmbeddedData.ReadInt32(145808)) = ResourceStrings2.GetString2(62809)
                                parts(EmbeddedData.ReadInt32(145812)) = InstanceHolder02.ToText(CInt(kind))
                                parts(EmbeddedData.ReadInt32(145816)) = ResourceStrings2.GetString2(36914)
                                parts(EmbeddedData.ReadInt32(145820)) = IdFormatter.Format(lab.IlId)
                                parts(EmbeddedData.ReadInt32(145824)) = ResourceStrings2.GetString2(36914)
                                parts(EmbeddedData.ReadInt32(145828)) = IdFormatter.Format(lab.Id)
                                parts(EmbeddedData.ReadInt32(145832)) = ResourceStrings2.GetString2(501088)
                                parts(EmbeddedData.ReadInt32(145836)) = lab.Adi
                                parts(EmbeddedData.ReadInt32(145840)) = ResourceStrings2.GetString2(501191)
                                parts(EmbeddedData.ReadInt32(145844)) = InstanceHolder02.ToText(CInt(kind))
                                parts(EmbeddedData.ReadInt32(145848)) = ResourceStrings2.GetString2(500911)
                                parts(EmbeddedData.ReadInt32(145852)) = IdFormatter.Format(lab.Id)
                                labRows(rowIndex) = Cobalt.Concat(parts)
                                rowIndex += EmbeddedData.ReadInt32(145856)
                            Next
                            affected = AppStartup.ExecuteCommand("", CType(EmbeddedData.ReadInt32(145864), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(145868), "", Nothing, ResourceStrings2.GetString2(501218), labRows)
                            If affected < EmbeddedData.ReadInt32(145872) Then
                                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(501239), CType(EmbeddedData.ReadInt32(145876), MsgBoxStyle), SessionSettings.Value)
                            End If
                        End If
                End Select
                Return EmbeddedData.ReadInt32(145880) <> 0
            Catch syncException As Exception
                InstanceHolder252.SetError(syncException)
                networkError = syncException
                PageScraper.RunGuarded(ResourceStrings2.GetString2(501298), "", Nothing, networkError)
                MessageBoxHelper.ShowMessage(ResourceStrings2.GetString2(501341), CType(EmbeddedData.ReadInt32(145884), MsgBoxStyle), SessionSettings.Value)
                SharedInstanceHolder121.Reset()
            End Try
            ' Only reached from the inner catch. The function variable was never set, so this
            ' returns False.
            Return SyncMasterData
        Catch reportedException As Exception
            Dim values As Object() = ObjectArrayFactory.CreateObjectArray(EmbeddedData.ReadInt32(145888))
            values(EmbeddedData.ReadInt32(145892)) = kind
            values(EmbeddedData.ReadInt32(145896)) = binding
            values(EmbeddedData.ReadInt32(145900)) = lastRecords
            values(EmbeddedData.ReadInt32(145904)) = address
            values(EmbeddedData.ReadInt32(145908)) = rowIndex
            values(EmbeddedData.ReadInt32(145912)) = lastId
            values(EmbeddedData.ReadInt32(145916)) = SyncMasterData
            values(EmbeddedData.ReadInt32(145920)) = affected
            values(EmbeddedData.ReadInt32(145924)) = client
            values(EmbeddedData.ReadInt32(145928)) = firmResult
            values(EmbeddedData.ReadInt32(145932)) = firmRows
            values(EmbeddedData.ReadInt32(145936)) = firm
            values(EmbeddedData.ReadInt32(145940)) = labResult
            values(EmbeddedData.ReadInt32(145944)) = labRows
            values(EmbeddedData.ReadInt32(145948)) = lab
            values(EmbeddedData.ReadInt32(145952)) = networkError
            ExceptionReporter.Report(reportedException, values)
            Throw
        Finally
            ' client is still Nothing if creating the binding or address failed. CloseClient
            ' returns immediately in that case.
            CloseClient(client)
        End Try
    End Function
    ''' <summary>
    ''' Checks the company code and password against the service with FirmaDogrula and returns its
    ''' Basarili flag. Under a condition based on both the response's Aciklama and Basarili, it
    ''' first shows Aciklama after a fixed prefix. A failure returns False after being recorded.
    ''' </summary>
    Public Shared Function VerifyCompany(ByVal companyCode As String, ByVal password As String) As Boolean
        Dim binding As BasicHttpBinding = Nothing
        Dim address As EndpointAddress = Nothing
        Dim result As Sonuc = Nothing
        Dim client As ServerServiceClient = Nothing
        Dim loginError As Exception = Nothing
        Try
            Try
                ' Each argument is compared with an empty string through SharedHolder048.Compare,
                ' using a stored flag as the third argument. Because Or does not short-circuit,
                ' both comparisons always run. If either result equals its stored number, the
                ' method returns before any client is created.
                If (SharedHolder048.Compare(companyCode, "", EmbeddedData.ReadInt32(145956) <> 0) = EmbeddedData.ReadInt32(145960)) Or (SharedHolder048.Compare(password, "", EmbeddedData.ReadInt32(145964) <> 0) = EmbeddedData.ReadInt32(145968)) Then
                    Return EmbeddedData.ReadInt32(145972) <> 0
                End If
                binding = PathHost.CreateBinding()
                address = EndpointAddressFactory.Create(EndpointUrl)
                client = New ServerServiceClient(binding, address)
                result = New Sonuc
                result = client.FirmaDogrula(companyCode, password)
                ' Both sides are turned into 1 or 0 and compared with stored numbers. And also
                ' evaluates both sides, so result must not be Nothing at this point.
                If (If(SharedHolder048.Compare(result.Aciklama, "", EmbeddedData.ReadInt32(145976) <> 0) = EmbeddedData.ReadInt32(145980), 1, 0) = EmbeddedData.ReadInt32(145984)) And (If(result.Basarili, 1, 0) = EmbeddedData.ReadInt32(145988)) Then
                    MessageBoxHelper.ShowMessage(NickelHolder.Concat(ResourceStrings2.GetString2(501382), result.Aciklama), CType(EmbeddedData.ReadInt32(145992), MsgBoxStyle), SessionSettings.Value)
                End If
                ' The message above is shown only for display. The caller's outcome comes from
                ' Basarili alone.
                Return result.Basarili
            Catch verifyException As Exception
                InstanceHolder252.SetError(verifyException)
                loginError = verifyException
                PageScraper.RunGuarded(ResourceStrings2.GetString2(501435), "", Nothing, loginError)
                SharedInstanceHolder121.Reset()
            End Try
            ' Reached only after the inner catch has handled a failure. The unset function
            ' variable makes this False.
            Return VerifyCompany
        Catch reportedException As Exception
            ' The reporter receives both arguments, the function value and every local, whatever
            ' state they were in when the exception occurred.
            ExceptionReporter.ReportWithValues(reportedException, companyCode, password, VerifyCompany, binding, address, result, client, loginError)
            Throw
        Finally
            CloseClient(client)
        End Try
    End Function
    ''' <summary>
    ''' Sends the company code of the current login together with both passwords to
    ''' FirmaSifreDegistir, and returns its Basarili flag.
    ''' ExportContext.AuthCredentials.LoginCredentials must already be populated, because its
    ''' CompanyCode is both checked and sent.
    ''' </summary>
    Public Shared Function ChangeCompanyPassword(ByVal currentPassword As String, ByVal newPassword As String) As Boolean
        Dim binding As BasicHttpBinding = Nothing
        Dim address As EndpointAddress = Nothing
        Dim result As Sonuc = Nothing
        Dim client As ServerServiceClient = Nothing
        Dim loginError As Exception = Nothing
        Try
            Try
                ' Three Compare checks run, all of them evaluated because Or does not
                ' short-circuit. If any one matches its stored number, the method returns before
                ' contacting the service.
                If (SharedHolder048.Compare(newPassword, "", EmbeddedData.ReadInt32(145996) <> 0) = EmbeddedData.ReadInt32(146000)) Or (SharedHolder048.Compare(ExportContext.AuthCredentials.LoginCredentials.CompanyCode, "", EmbeddedData.ReadInt32(146004) <> 0) = EmbeddedData.ReadInt32(146008)) Or (SharedHolder048.Compare(currentPassword, "", EmbeddedData.ReadInt32(146012) <> 0) = EmbeddedData.ReadInt32(146016)) Then
                    Return EmbeddedData.ReadInt32(146020) <> 0
                End If
                binding = PathHost.CreateBinding()
                address = EndpointAddressFactory.Create(EndpointUrl)
                client = New ServerServiceClient(binding, address)
                result = New Sonuc
                ' The code is read again here instead of being cached, so a change to the
                ' credentials between the check and this call would send the newer value.
                result = client.FirmaSifreDegistir(ExportContext.AuthCredentials.LoginCredentials.CompanyCode, currentPassword, newPassword)
                Return result.Basarili
            Catch changeException As Exception
                InstanceHolder252.SetError(changeException)
                loginError = changeException
                PageScraper.RunGuarded(ResourceStrings2.GetString2(501460), "", Nothing, loginError)
                SharedInstanceHolder121.Reset()
            End Try
            ' As in the other methods, a handled failure leaves the function variable unset, so
            ' this returns False.
            Return ChangeCompanyPassword
        Catch reportedException As Exception
            ExceptionReporter.ReportWithValues(reportedException, currentPassword, newPassword, ChangeCompanyPassword, binding, address, result, client, loginError)
            Throw
        Finally
            CloseClient(client)
        End Try
    End Function
    ''' <summary>
    ''' Closes a WCF channel without letting cleanup errors escape the caller's Finally. A faulted
    ''' channel cannot be closed gracefully, because Close on it throws, so it is aborted instead.
    ''' </summary>
    Friend Shared Sub CloseClient(ByVal client As ICommunicationObject)
        If client Is Nothing Then Return
        Try
            If client.State = CommunicationState.Faulted Then
                client.Abort()
            Else
                ' Close can throw on a timeout or a communication error. The catch below turns any
                ' such failure into an Abort, so the channel's resources are released either way.
                client.Close()
            End If
        Catch
            client.Abort()
        End Try
    End Sub
End Class
