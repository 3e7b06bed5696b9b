' Two shared helpers send a request to AppStartup.ExecuteCommand as a flat array of name/value
' strings built from CManager settings. SubmitWithPrompt treats a negative command result as a
' failure and lets the user decide whether to go on. SendTrayNotice reports success only when the
' command returns CManager.MesajGonderildi, or when no notice is asked for. Neither helper
' rethrows an exception; an error ends in a False result. The rest of the class is plain
' value-type records and the CellStatus code list used elsewhere in PageScraper.
Partial Public NotInheritable Class PageScraper
    Public Shared Function SubmitWithPrompt(msg As String) As Boolean
        Try
            ' Each even index holds a parameter name and the odd index after it holds that
            ' parameter's value; an upper bound of 12 gives thirteen slots.
            Dim strParams(12) As String
            strParams(0) = "Mode"
            strParams(1) = "SaveLog"
            strParams(2) = "MsgBody"
            strParams(3) = msg
            strParams(4) = "SmsC"
            strParams(5) = CManager.SMSC
            strParams(6) = "SmsT"
            strParams(7) = CManager.Telefon
            strParams(8) = "SmsB"
            strParams(9) = CManager.Baslik
            strParams(10) = "j_username"
            strParams(11) = CManager.knlNo
            strParams(12) = "j_password"

            ' SMSGonder is passed both as the command kind and as its integer value; any result
            ' below zero is read as an error code.
            Dim SMSResult As Integer = AppStartup.ExecuteCommand("", CommandKind.DbConnection.SMSGonder, "", CInt(CommandKind.DbConnection.SMSGonder), "", Nothing, "", strParams)
            If SMSResult < 0 Then
                ' Yes returns True so the caller carries on, No returns False; for example, a
                ' result of -3 shows "SMS Hata Kodu : -3" in the prompt.
                Dim result As MsgBoxResult = MsgBox("SMS gönderilemedi! " & vbCrLf & "SMS Hata Kodu : " & SMSResult & vbCrLf & "Devam etmek istiyor musunuz?", MsgBoxStyle.YesNo, SessionSettings.Value)
                Return result = MsgBoxResult.Yes
            End If

            Return True
        Catch ex As Exception
            ' After logging, control falls off the end of the function, so it returns the Boolean
            ' default, False.
            CommandKind.WriteLog("SubmitWithPrompt", msg, Nothing, Nothing, Nothing, ex)

        End Try
    End Function
    ''' <summary>
    ''' When Onay is False the command is skipped and the function returns True. When Onay is True,
    ''' only a result equal to CManager.MesajGonderildi jumps to the Cik label and returns True. Any
    ''' other result, or an exception, reaches the end and returns False.
    ''' </summary>
    Public Shared Function SendTrayNotice(Onay As Boolean, Optional sBaslik As String = "Tray", Optional iTimeOut As Integer = 30) As Boolean
        Try
            If Onay Then
                ' Only indexes 0 to 7 are filled, as four name/value pairs; the slots up to 19
                ' stay Nothing.
                Dim strParams(19) As String
                strParams(0) = "Mode"
                strParams(1) = CommandKind.DbConnection.YibfInsert.ToString
                strParams(2) = "Baslik"
                strParams(3) = sBaslik
                strParams(4) = "TimeOut"
                ' The Integer timeout is converted implicitly to text, so the default 30 goes out
                ' as "30".
                strParams(5) = iTimeOut
                strParams(6) = "SaveLog"
                strParams(7) = CManager.param_GizliModAktif

                Dim MesajResult As Integer = AppStartup.ExecuteCommand("", CommandKind.DbConnection.MesajGonder, "", CInt(CommandKind.DbConnection.MesajGonder), "", Nothing, "", strParams)
                If MesajResult = CManager.MesajGonderildi Then
                    GoTo Cik
                End If
            Else
Cik:
                Return True
            End If
        Catch ex As Exception

        End Try
    End Function

    Public Structure Context
        Public ApplicationNo As String
        Public ApplicantName As String
        Public ApplicantAddress As String
        Public Kind As PageScraper.ContentFormat
        Public IsActive As Boolean
        Public CreatedOn As DateTime
        Public IsApproved As Boolean
        Public ReviewerName As String
        Public Note As String
        Public UpdatedOn As DateTime
        Public ParcelNo As String
        Public DistrictName As String
        Public Status As PageScraper.Category
        Public ProjectName As String
        Public ContractNo As String
        Public Location As String
        Public Phone As String
        Public Email As String
        Public Floors As Integer
        Public Area As Decimal
    End Structure

    ''' <summary>
    ''' Holds eleven Context values. Because both types are structures, assigning or passing a
    ''' PermitRecordSet copies all eleven records field by field rather than sharing them.
    ''' </summary>
    Public Structure PermitRecordSet
        Public Current As PageScraper.Context
        Public Previous As PageScraper.Context
        Public Draft As PageScraper.Context
        Public Original As PageScraper.Context
        Public Pending As PageScraper.Context
        Public Archived As PageScraper.Context
        Public Submitted As PageScraper.Context
        Public Revised As PageScraper.Context
        Public Approved As PageScraper.Context
        Public Rejected As PageScraper.Context
        Public Fallback As PageScraper.Context
    End Structure

    Public Structure SessionInfo
        Public Timestamp As Long
        Public Token As String
        Public UserName As String
        Public MachineName As String
        Public Domain As String
        Public Role As String
        Public Department As String
        Public Title As String
    End Structure

    Public Structure ImportRow
        Public Tarih As DateTime
        Public No As Integer
        Public YibfNumber As Integer
        Public Tip As String
        Public Ydk As String
        Public Durum As String
        Public Seviyetalep As Single
        Public Seviyeonay As Single
        Public ParamYDS As String
    End Structure

    Public Structure ActionItem
        Public Code As String
        Public Description As String
        Public Owner As String
        Public Comment As String
        Public Attempts As Integer
        Public IsLocked As Boolean
    End Structure

    Public Structure PageEntry
        Public Sequence As Integer
        Public Title As String
        Public Address As String
        Public City As String
        Public District As String
        Public IsOwner As Boolean
        Public IsTenant As Boolean
        Public IsForeign As Boolean
        Public Zone As String
        Public Block As String
        Public Parcel As String
        Public Sheet As String
        Public Width As Single
        Public Depth As Double
        Public Remarks As String
        Public IsDraft As Boolean
    End Structure

    ''' <summary>
    ''' Repeats a subset of Context's fields with the same names and types, and adds a Summary
    ''' string.
    ''' </summary>
    Public Structure InspectorRow
        Public ApplicationNo As String
        Public Kind As PageScraper.ContentFormat
        Public ApplicantName As String
        Public DistrictName As String
        Public Status As PageScraper.Category
        Public Location As String
        Public Summary As String
    End Structure

    ''' <summary>
    ''' Codes are grouped in bands of ten, with gaps such as 2 to 9 and 31, so the values are not
    ''' contiguous and cannot serve as array indexes; 97 to 99 sit at the top of the range.
    ''' </summary>
    Public Enum CellStatus As Integer
        EksikleriKaydet = 1
        YIBFListesiAc = 10
        YIBFAc = 11
        YibfListesiniPeriyodikOku = 12
        YibfListesiSonrakiSayfayaGec = 13
        YibfListesiKapat = 14
        HakedisListesiAc = 20
        HakedisAc = 21
        PersonelListesiAc = 30
        PersonelListesiniPeriyodikOku = 32
        PersonelListesiSonrakiSayfayaGec = 33
        PersonelListesiKapat = 34
        MesajlariOku = 41
        MesajlariListesiniKapat = 42
        MesajlariSonrakiSayfayaGec = 43
        IslemGecmisiniTrayOku = 51
        IslemGecmisiSonrakiSayfayaGec = 53
        IslemGecmisiKapat = 54
        NedenIslemYapamiyorum = 61
        KontorListesi = 62
        UYDSMenuYibfGoster = 71
        UYDSMenuYibfGuncelle = 72
        UYDSMenuYIBFMuteahhit = 73
        UYDSMenuRuhsatDevirBasvurusu = 74
        UYDSMenuKoordinatBilgisi = 75
        UYDSMenuAylikSeviyeBilgisi = 76
        UYDSMenuSeviyeHakedisListesi = 77
        UYDSMenuHakedisDetay = 78
        UYDSMenuTarihceGoster = 79
        UYDSMenuTeslimTutanagi = 80
        UYDSMenuTaahhutnameYazdir = 81
        UYDSMenuSozlesmeYazdir = 82
        UYDSMenuIsBitirmeTalebi = 83
        UYDSMenuHazirBetonDokum = 84
        UYDSMenuYibfYazdir = 85
        UYDSPersonelListeAc = 90
        UYDSPersonelDetayAc = 91
        UYDSFirmaBilgileriAc = 92
        UYDSMesajListesiAc = 93
        UYDSMenuYibfListe = 94
        TekrarGirisYap = 97
        CikisYap = 98
        Tanimsiz = 99
    End Enum

End Class
