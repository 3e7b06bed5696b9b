' Lists, saves and deletes company users through a remote service, and runs a fixed sequence of
' removal steps. Each service method checks the stored login credentials, opens a fresh
' BasicHttpBinding client to EndpointUrl, makes one call and closes the client in a Finally block.
' It then maps the response to an array or a success flag. Any exception is passed to
' PageScraper.RunGuarded, and the function returns its type's default.
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports SelroTor.ServisYapDenMobil
Imports DevExpress.XtraEditors

Partial Public NotInheritable Class SiteNoteSync

#Region "Pay Değerlere Göre Listeleme -------------------------------------------------------------------"


#Region "Firma Kullanıcıları ---------------------------------------------------------------------------"

    ''' <summary>
    ''' Returns the Deger array from the FirmaKullaniciList response, or Nothing when the
    ''' credentials are empty or any step throws.
    ''' </summary>
    Public Shared Function GetCompanyUsers() As FirmaKullanici()
        Try

            ' Or evaluates both sides. When either credential is empty, the method returns Nothing
            ' before any network call is made.
            If ExportContext.AuthCredentials.LoginCredentials.UserName = "" Or ExportContext.AuthCredentials.LoginCredentials.Password = "" Then : Return Nothing : End If

            Dim basicAuth As New BasicHttpBinding()
            Dim endpoint As New EndpointAddress(EndpointUrl)
            ' A new client is built for each call, and no client is kept between these methods.
            Dim svr As New ServerServiceClient(basicAuth, endpoint)
            Dim result As New SonucOfArrayOfFirmaKullaniciOF0CRfDP

            Try
                result = svr.FirmaKullaniciList(ExportContext.AuthCredentials.LoginCredentials.UserName, ExportContext.AuthCredentials.LoginCredentials.Password)
            Finally
                ' Closing in Finally runs whether or not the call throws, and an exception from
                ' the call still reaches the outer Catch.
                CloseClient(svr)
            End Try

            Return result.Deger

        Catch ex As Exception
            ' After reporting the error, control falls off the end of the function, so the caller
            ' receives Nothing.
            PageScraper.RunGuarded(ResourceStrings2.GetString2(501497), "", Nothing, ex)
        End Try
    End Function

    Public Shared Function SaveCompanyUser(userName As String, password As String) As Boolean
        Try

            ' In a Boolean function, Return Nothing yields False, so missing credentials look the
            ' same to the caller as a failed save.
            If ExportContext.AuthCredentials.LoginCredentials.UserName = "" Or ExportContext.AuthCredentials.LoginCredentials.Password = "" Then : Return Nothing : End If

            Dim basicAuth As New BasicHttpBinding()
            Dim endpoint As New EndpointAddress(EndpointUrl)
            Dim svr As New ServerServiceClient(basicAuth, endpoint)
            Dim result As New Sonuc

            Try
                ' The password is passed through TypeHolder78.Transform with a resource-string
                ' argument before it is sent, while userName is sent as given.
                result = svr.FirmaKullaniciKaydet(ExportContext.AuthCredentials.LoginCredentials.UserName, ExportContext.AuthCredentials.LoginCredentials.Password, userName, TypeHolder78.Transform(password, ResourceStrings2.GetString2(96991), ""))
            Finally
                CloseClient(svr)
            End Try

            ' Basarili is the flag from the service response, so a rejected save returns False
            ' without raising.
            Return result.Basarili

        Catch ex As Exception
            PageScraper.RunGuarded(ResourceStrings2.GetString2(501554), "", Nothing, ex)
        End Try
    End Function

    Public Shared Function DeleteCompanyUser(userId As Integer) As Boolean
        Try

            ' This is the same credential guard, and here too the caller receives False.
            If ExportContext.AuthCredentials.LoginCredentials.UserName = "" Or ExportContext.AuthCredentials.LoginCredentials.Password = "" Then : Return Nothing : End If

            Dim basicAuth As New BasicHttpBinding()
            Dim endpoint As New EndpointAddress(EndpointUrl)
            Dim svr As New ServerServiceClient(basicAuth, endpoint)
            Dim result As New Sonuc

            Try
                ' The user to remove is identified only by userId.
                result = svr.FirmaKullaniciSil(ExportContext.AuthCredentials.LoginCredentials.UserName, ExportContext.AuthCredentials.LoginCredentials.Password, userId)
            Finally
                CloseClient(svr)
            End Try

            Return result.Basarili

        Catch ex As Exception
            ' After reporting, the function falls through and returns False.
            PageScraper.RunGuarded(ResourceStrings2.GetString2(501585), "", Nothing, ex)
        End Try
    End Function

    ''' <summary>
    ''' Runs DeleteRemovedRecords for seven keys in order and turns each Boolean result into 1 or 0
    ''' to compare with a stored integer. At the first match it shows the same message and returns
    ''' that step's stored value, skipping the remaining keys. If no step matches, it returns the
    ''' final stored value.
    ''' </summary>
    Public Shared Function SendQueuedDeletions() As Boolean
        Try

            ' For example, when DeleteRemovedRecords returns True the left side is 1, so the
            ' branch runs only if the stored integer is also 1.
            Dim isMatch As Boolean = (If(DeleteRemovedRecords(ResourceStrings2.GetString2(200765)), 1, 0) = EmbeddedData.ReadInt32(146080))
            If isMatch Then
                MsgBox(ResourceStrings2.GetString2(501630), CType(EmbeddedData.ReadInt32(146084), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(146088) <> 0
            End If

            isMatch = (If(DeleteRemovedRecords(ResourceStrings2.GetString2(501667)), 1, 0) = EmbeddedData.ReadInt32(146092))
            If isMatch Then
                MsgBox(ResourceStrings2.GetString2(501630), CType(EmbeddedData.ReadInt32(146096), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(146100) <> 0
            End If

            isMatch = (If(DeleteRemovedRecords(ResourceStrings2.GetString2(131718)), 1, 0) = EmbeddedData.ReadInt32(146104))
            If isMatch Then
                MsgBox(ResourceStrings2.GetString2(501630), CType(EmbeddedData.ReadInt32(146108), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(146112) <> 0
            End If

            isMatch = (If(DeleteRemovedRecords(ResourceStrings2.GetString2(501694)), 1, 0) = EmbeddedData.ReadInt32(146116))
            If isMatch Then
                MsgBox(ResourceStrings2.GetString2(501630), CType(EmbeddedData.ReadInt32(146120), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(146124) <> 0
            End If

            isMatch = (If(DeleteRemovedRecords(ResourceStrings2.GetString2(501717)), 1, 0) = EmbeddedData.ReadInt32(146128))
            If isMatch Then
                MsgBox(ResourceStrings2.GetString2(501630), CType(EmbeddedData.ReadInt32(146132), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(146136) <> 0
            End If

            isMatch = (If(DeleteRemovedRecords(ResourceStrings2.GetString2(131790)), 1, 0) = EmbeddedData.ReadInt32(146140))
            If isMatch Then
                MsgBox(ResourceStrings2.GetString2(501630), CType(EmbeddedData.ReadInt32(146144), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(146148) <> 0
            End If

            isMatch = (If(DeleteRemovedRecords(ResourceStrings2.GetString2(501730)), 1, 0) = EmbeddedData.ReadInt32(146152))
            If isMatch Then
                MsgBox(ResourceStrings2.GetString2(501630), CType(EmbeddedData.ReadInt32(146156), MsgBoxStyle), SessionSettings.Value)
                Return EmbeddedData.ReadInt32(146160) <> 0
            End If


            ' This line is reached only when none of the seven comparisons matched.
            Return EmbeddedData.ReadInt32(146164) <> 0

        Catch ex As Exception
            ' An exception from any step ends the sequence, and the function returns False after
            ' reporting.
            PageScraper.RunGuarded(ResourceStrings2.GetString2(501757), "", Nothing, ex)
        End Try
    End Function

#End Region

#End Region

End Class
