' The message texts of the resource file Resource.resx, which the source lacks; they ship empty.
Namespace My.Resources
    Friend Module Resource
        Friend ReadOnly Property CariDurumlariListesiDataGridViewdoldu As String = ""
        Friend ReadOnly Property ErrorMesaji As String = ""
        Friend ReadOnly Property Firma1 As String = ""
        Friend ReadOnly Property Hata_Bilgisi As String = ""
        Friend ReadOnly Property ID As String = ""
        Friend ReadOnly Property ID_Firma1 As String = ""
        Friend ReadOnly Property PingTesti As String = ""
        Friend ReadOnly Property SVC_FirmaPersoneliSilindi As String = ""
        Friend ReadOnly Property SVC_FirmaSantiyeleriSil As String = ""
        Friend ReadOnly Property SVC_FirmaSilindi As String = ""
        Friend ReadOnly Property Santiye1 As String = ""
        Friend ReadOnly Property Silmek_istediginizden_emin_misini As String = ""
        Friend ReadOnly Property YapilanIslem As String = ""
        Friend ReadOnly Property islem_sirasinda_beklenmedik_bir_hata_ile_karsilasi As String = ""
    End Module
End Namespace
