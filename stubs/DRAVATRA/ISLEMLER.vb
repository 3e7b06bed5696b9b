' Stand-in for DRAVATRA.API.ISLEMLER: the last balance of a cash or bank account; its tables are not part of this program, so the query is refused.
Namespace DRAVATRA.API
    Public NotInheritable Class ISLEMLER
        Public Shared Function kasaSonBakiye(hesap As String, tablo As String, baglanti As String, ondalik As Integer, kasa As Boolean, tarih As String, detay As Boolean) As String
            Throw New NotSupportedException("The DRAVATRA balance query is not available: table " & tablo & " is not part of this program's database.")
        End Function
    End Class
End Namespace
