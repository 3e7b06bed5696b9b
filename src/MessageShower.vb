' Stands in for the program's own encryption of the keys and passwords it stores, which is not in the source, so
' values stored by the original program do not decode. Each name runs the same keyed reflection of letters and
' digits, which is its own inverse: PageScraper.ImportRecords reads with Transform the column that ActivationForm
' writes with Encrypt, and PersonnelEditForm saves with Transform the column that it reads back with BuildText.
Imports System.Security.Cryptography
Imports System.Text

Public NotInheritable Class MessageShower

    Public Shared Function Encrypt(text As String, key As String) As String
        Return Crypt(text, key)
    End Function

    Public Shared Function Encode(text As String, key As String) As String
        Return Crypt(text, key)
    End Function

    Public Shared Function ReplaceText(text As String, key As String) As String
        Return Crypt(text, key)
    End Function

    Public Shared Function Combine(text As String, key As String) As String
        Return Crypt(text, key)
    End Function

    Public Shared Function Apply(text As String, key As String) As String
        Return Crypt(text, key)
    End Function

    Public Shared Function Decrypt(text As String, key As String) As String
        Return Crypt(text, key)
    End Function

    Public Shared Function Transform(text As String, key As String) As String
        Return Crypt(text, key)
    End Function

    Public Shared Function BuildText(text As String, key As String) As String
        Return Crypt(text, key)
    End Function

    Private Const Letters As String = "ABCDEFGHIJKLMNOPQRSTUVWXYZabcdefghijklmnopqrstuvwxyz0123456789"

    Private Shared Function Crypt(text As String, key As String) As String
        If String.IsNullOrEmpty(text) Then Return ""
        Using derived As New Rfc2898DeriveBytes(key, Encoding.UTF8.GetBytes("MessageShower"), 1000)
            Dim stream As Byte() = derived.GetBytes(text.Length)
            Dim result As Char() = text.ToCharArray()
            For i As Integer = 0 To result.Length - 1
                Dim p As Integer = Letters.IndexOf(result(i))
                If p >= 0 Then result(i) = Letters((stream(i) - p + Letters.Length) Mod Letters.Length)
            Next
            Return New String(result)
        End Using
    End Function
End Class
