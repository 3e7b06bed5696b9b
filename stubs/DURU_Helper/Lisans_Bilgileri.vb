' Stand-in for DURU_Helper.YapDenWebServis.Lisans_Bilgileri: the licence request the program sends to the licence service.
Namespace DURU_Helper.YapDenWebServis
    Public Class Lisans_Bilgileri
        Public Property Server_ID As String
        Public Property YDS_versiyon As String
        Public Property YDS_Aktivasyon As String
        Public Property Urun_tanim As String
        Public Property Firma_turu As String
        Public Property Bak_Kul_Adi As String
        Public Property Adres As String
        Public Property DURU_ID As String
        Public Property IDx As String
        Public Property Il As String
        Public Property Izin_no As String
        Public Property Unvan As String
        Public Property Vdaire As String
        Public Property Vno As String
        Public Property FirmaYetkili As String
        Public Property FirmaCep As String
        Public Property FirmaMail As String
    End Class
End Namespace
