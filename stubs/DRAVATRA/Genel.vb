' Stand-in for DRAVATRA.API's general helpers: number text for a grid, the error log (the program's ErrorLog.txt) and the last error's message box.
Imports System.Globalization
Imports System.IO
Imports System.Windows.Forms

Namespace DRAVATRA.API
    Public Module Genel
        Private sonHata As Object

        Public Function gridSayi(deger As Object) As String
            If deger Is Nothing OrElse IsDBNull(deger) Then Return "0"
            Return Convert.ToDecimal(deger, CultureInfo.CurrentCulture).ToString(CultureInfo.InvariantCulture)
        End Function

        Public Function ManuelErrorLogKaydiOlustur(baslik As String, icerik As String, kaynak As Object, seviye As Object, komutlar As String(), hata As Object) As Boolean
            sonHata = hata
            Try
                Dim satirlar As New List(Of String) From {Now.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture) & " [" & Convert.ToString(kaynak) & "/" & Convert.ToString(seviye) & "] " & baslik, icerik}
                If komutlar IsNot Nothing Then satirlar.AddRange(komutlar)
                If hata IsNot Nothing Then satirlar.Add(Convert.ToString(hata))
                File.AppendAllLines(Path.Combine(Application.StartupPath, "ErrorLog.txt"), satirlar)
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function İşlemİptalmi() As Boolean
            Return TypeOf sonHata Is OperationCanceledException
        End Function

        Public Sub hata_goster()
            Dim ex As Exception = TryCast(sonHata, Exception)
            MessageBox.Show(If(ex Is Nothing, Convert.ToString(sonHata), ex.Message), "Hata", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub
    End Module
End Namespace
