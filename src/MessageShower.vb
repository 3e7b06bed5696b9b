' The program's own encryption of the keys and passwords it stores: AES with a key derived from the key text (Base64 text).
Imports System.Security.Cryptography
Imports System.Text

Public NotInheritable Class MessageShower

    Public Shared Function Encrypt(text As String, key As String) As String
        Return Crypt(text, key, True)
    End Function

    Public Shared Function Encode(text As String, key As String) As String
        Return Crypt(text, key, True)
    End Function

    Public Shared Function ReplaceText(text As String, key As String) As String
        Return Crypt(text, key, True)
    End Function

    Public Shared Function Combine(text As String, key As String) As String
        Return Crypt(text, key, True)
    End Function

    Public Shared Function Apply(text As String, key As String) As String
        Return Crypt(text, key, True)
    End Function

    Public Shared Function Decrypt(text As String, key As String) As String
        Return Crypt(text, key, False)
    End Function

    Public Shared Function Transform(text As String, key As String) As String
        Return Crypt(text, key, False)
    End Function

    Public Shared Function BuildText(text As String, key As String) As String
        Return Crypt(text, key, False)
    End Function

    Private Shared Function Crypt(text As String, key As String, forward As Boolean) As String
        If String.IsNullOrEmpty(text) Then Return ""
        Using cipher As Aes = Aes.Create(), derived As New Rfc2898DeriveBytes(key, Encoding.UTF8.GetBytes("MessageShower"), 1000)
            cipher.Key = derived.GetBytes(32)
            cipher.IV = derived.GetBytes(16)
            Using worker As ICryptoTransform = If(forward, cipher.CreateEncryptor(), cipher.CreateDecryptor())
                Dim data As Byte() = If(forward, Encoding.UTF8.GetBytes(text), Convert.FromBase64String(text))
                Dim result As Byte() = worker.TransformFinalBlock(data, 0, data.Length)
                Return If(forward, Convert.ToBase64String(result), Encoding.UTF8.GetString(result))
            End Using
        End Using
    End Function
End Class
