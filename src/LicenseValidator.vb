' Gathers licensing details from the local database and submits them to a remote license service
' through a WCF client. ValidateLicense is the entry point: for one import mode it asks
' BuildLicenseInfo to fill a Lisans_Bilgileri record, then opens a service client and calls
' Lisans_Kontrol with it. BuildLicenseInfo runs its queries in a fixed order. First it reads a
' product row and derives the product description. It then sets the fields that do not depend on
' mode, and finally reads activation and firm data for the supported mode. Both methods swallow
' every exception, so a failed query or service call ends the method quietly instead of reaching
' the caller.
Option Explicit On
Imports System.ServiceModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils.Menu
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DURU_Helper
Imports DevExpress.XtraBars
Imports DevExpress.Data.Filtering
Imports DevExpress.Utils
Imports DURU_Helper.Utility
Partial Public NotInheritable Class LicenseValidator
    Private Shared storedDate As DateTime
    Private Shared storedText As String



    ''' <summary>
    ''' The mode decides whether any local data is collected. The service call is wrapped in a Try
    ''' whose Catch is empty, so network, binding or endpoint failures never propagate.
    ''' </summary>
    Public Shared Function ValidateLicense(ByVal mode As CommandKind.ImportMode, ByVal code As String) As Boolean
        Try


            ' This starts as a new, unfilled record and is kept as is when mode does not match the
            ' case below, so the service then receives it with none of the collected fields set.
            Dim info As New DURU_Helper.YapDenWebServis.Lisans_Bilgileri
            ' When the case matches, BuildLicenseInfo's result replaces the record.
            ' BuildLicenseInfo returns Nothing if it throws or sees another mode, and info then
            ' becomes Nothing.
            Select Case mode
                Case EmbeddedData.ReadInt32(195792)
                    info = BuildLicenseInfo(mode, code)
            End Select
            Dim result As New DURU_Helper.YapDenWebServis.lisans_sonuc

            ' The binding and the endpoint address are built separately and passed to the client
            ' constructor, so the transport settings and the service URL can change independently.
            Dim binding = PathHost.CreateBinding()
            Dim address = EndpointAddressFactory.Create(ResourceStrings2.GetString2(768614))
            Dim client As LicenseServiceClient = New LicenseServiceClient(binding, address)

            ' Lisans_Kontrol is a remote call and can block until the service answers or the
            ' binding times out.
            result = client.Lisans_Kontrol(info)

        Catch ex As Exception
        End Try

    End Function
    ''' <summary>
    ''' The result is returned only from inside the mode case. For any other mode, or after a caught
    ''' exception, execution reaches End Function and the function yields Nothing.
    ''' </summary>
    Private Shared Function BuildLicenseInfo(ByVal mode As CommandKind.ImportMode, ByVal code As String) As DURU_Helper.YapDenWebServis.Lisans_Bilgileri

        Try
            Dim table As Data.DataTable
            table = DraftTableFactory.Create()

            Dim info As New DURU_Helper.YapDenWebServis.Lisans_Bilgileri
            ' This first query supplies the product row used for classification. The connection
            ' kind comes from a stored integer cast to CommandKind.DbConnection, and an empty
            ' string is passed as the third argument.
            table = AppStartup.QueryTable(ResourceStrings2.GetString2(768685), CType(EmbeddedData.ReadInt32(195796), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(195800))
            Dim productType As String
            ' Four checks run in turn, and the first one that matches picks productType. Each
            ' check reads one cell as text, tests it with SlotHolder011.Matches against a stored
            ' pattern, and uses the CompareMethod given by a stored value. The row and column for
            ' each check come from their own stored offsets.
            If SlotHolder011.Matches(PhotoHolder080.ToText(PrintSettings.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195804)), EmbeddedData.ReadInt32(195808))), ResourceStrings2.GetString2(768718), CType(EmbeddedData.ReadInt32(195812), CompareMethod)) Then
                productType = ResourceStrings2.GetString2(97280)
            ElseIf SlotHolder011.Matches(PhotoHolder080.ToText(PrintSettings.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195816)), EmbeddedData.ReadInt32(195820))), ResourceStrings2.GetString2(768745), CType(EmbeddedData.ReadInt32(195824), CompareMethod)) Then
                productType = ResourceStrings2.GetString2(97372)
            ElseIf SlotHolder011.Matches(PhotoHolder080.ToText(PrintSettings.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195828)), EmbeddedData.ReadInt32(195832))), ResourceStrings2.GetString2(768772), CType(EmbeddedData.ReadInt32(195836), CompareMethod)) Then
                productType = ResourceStrings2.GetString2(97381)
            ElseIf SlotHolder011.Matches(PhotoHolder080.ToText(PrintSettings.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195840)), EmbeddedData.ReadInt32(195844))), ResourceStrings2.GetString2(768799), CType(EmbeddedData.ReadInt32(195848), CompareMethod)) Then
                productType = ResourceStrings2.GetString2(768826)
            Else
                ' This is the fallback when none of the four tests matches, so productType is
                ' always assigned before use.
                productType = ResourceStrings2.GetString2(768835)
            End If
            ' The product description combines a fixed prefix with the chosen productType, so
            ' every record carries the same prefix.
            info.Urun_tanim = NickelHolder.Combine(ResourceStrings2.GetString2(768844), productType)
            info.Firma_turu = ResourceStrings2.GetString2(477876)
            ' Server identity and application version are filled for every mode that reaches this
            ' point, before any mode-specific query runs.
            info.Server_ID = xdef_Server_ID()
            info.YDS_versiyon = SharedHolder153.GetVersion()

            ' Only one mode is handled. Any other value skips the remaining queries and the
            ' Return, which makes the method yield Nothing.
            Select Case mode
                Case EmbeddedData.ReadInt32(195852)
                    table = AppStartup.QueryTable(ResourceStrings2.GetString2(768855), CType(EmbeddedData.ReadInt32(195856), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(195860))

                    ' The activation value is copied without a DBNull test, whereas the fields
                    ' below are guarded.
                    info.YDS_Aktivasyon = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195864)), ResourceStrings2.GetString2(100784)))
                    ' Each guard turns the cell into a flag: If returns 1 when the cell is
                    ' DBNull.Value and 0 otherwise. A NULL cell gives 1 and a filled cell gives 0.
                    ' The field is assigned only when that flag equals the stored comparison
                    ' value.
                    If If(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195868)), ResourceStrings2.GetString2(696633)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(195872) Then
                        info.Bak_Kul_Adi = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195876)), ResourceStrings2.GetString2(696633)))
                    End If
                    ' The table variable is reused, so the firm query's result replaces the
                    ' activation table. Nothing after this line reads the activation table again.
                    table = AppStartup.QueryTable(ResourceStrings2.GetString2(769019), CType(EmbeddedData.ReadInt32(195880), CommandKind.DbConnection), "", EmbeddedData.ReadInt32(195884))
                    ' The firm fields are copied only when the row count equals the stored
                    ' expected count. Otherwise the Else branch blanks a subset of fields.
                    If PhotoHolder117.GetCount(SharedInstanceHolder062.GetRows(table)) = EmbeddedData.ReadInt32(195888) Then
                        If If(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195892)), ResourceStrings2.GetString2(23002)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(195896) Then
                            info.Adres = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195900)), ResourceStrings2.GetString2(23002)))
                        End If
                        If If(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195904)), ResourceStrings2.GetString2(769058)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(195908) Then
                            info.DURU_ID = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195912)), ResourceStrings2.GetString2(769058)))
                        End If
                        If If(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195916)), ResourceStrings2.GetString2(696734)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(195920) Then
                            info.IDx = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195924)), ResourceStrings2.GetString2(696734)))
                        End If
                        If If(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195928)), ResourceStrings2.GetString2(357544)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(195932) Then
                            info.Il = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195936)), ResourceStrings2.GetString2(357544)))
                        End If
                        If If(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195940)), ResourceStrings2.GetString2(85392)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(195944) Then
                            info.Izin_no = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195948)), ResourceStrings2.GetString2(85392)))
                        End If
                        If If(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195952)), ResourceStrings2.GetString2(53922)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(195956) Then
                            info.Unvan = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195960)), ResourceStrings2.GetString2(53922)))
                        End If
                        If If(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195964)), ResourceStrings2.GetString2(357504)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(195968) Then
                            info.Vdaire = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195972)), ResourceStrings2.GetString2(357504)))
                        End If
                        If If(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195976)), ResourceStrings2.GetString2(357529)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(195980) Then
                            info.Vno = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195984)), ResourceStrings2.GetString2(357529)))
                        End If
                        If If(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195988)), ResourceStrings2.GetString2(90008)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(195992) Then
                            info.FirmaYetkili = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(195996)), ResourceStrings2.GetString2(90008)))
                        End If
                        If If(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(196000)), ResourceStrings2.GetString2(356367)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196004) Then
                            info.FirmaCep = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(196008)), ResourceStrings2.GetString2(356367)))
                        End If
                        If If(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(196012)), ResourceStrings2.GetString2(30106)) Is DBNull.Value, 1, 0) = EmbeddedData.ReadInt32(196016) Then
                            info.FirmaMail = PhotoHolder080.ToText(SingletonHolder32.GetValue(ColumnAccessor.GetRow(SharedInstanceHolder062.GetRows(table), EmbeddedData.ReadInt32(196020)), ResourceStrings2.GetString2(30106)))
                        End If
                    Else
                        ' This branch sets seven fields to empty strings. It also overwrites any
                        ' Bak_Kul_Adi value assigned above. DURU_ID, IDx, FirmaYetkili, FirmaCep
                        ' and FirmaMail are not touched here and keep whatever the new record
                        ' held.
                        info.Adres = ""
                        info.Bak_Kul_Adi = ""
                        info.Il = ""
                        info.Izin_no = ""
                        info.Unvan = ""
                        info.Vdaire = ""
                        info.Vno = ""
                    End If
                    ' The record is returned with every field set so far, including empty strings
                    ' from the fallback branch.
                    Return info
            End Select
        Catch ex As Exception
        End Try
    End Function
End Class
