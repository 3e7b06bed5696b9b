' Error helpers of the mobile-service sync (SiteNoteSync): the text of an error, and saving the current one.
Public Module ClsHata
    Public Function HataAciklama(ByVal ex As Exception) As String
        Return ex.Message
    End Function

    Public Function fnc_Hata_Kaydet() As Boolean
        Return ErrorLog.Write(Err.GetException())
    End Function
End Module
