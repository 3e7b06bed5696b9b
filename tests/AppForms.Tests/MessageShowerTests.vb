Imports Xunit

Public Class MessageShowerTests

    <Fact>
    Public Sub StoredPasswordsDecryptWithTheSameKey()
        Dim stored As String = MessageShower.Encrypt("gizli-Şifre 123", "anahtar")
        Assert.NotEqual("gizli-Şifre 123", stored)
        Assert.Equal("gizli-Şifre 123", MessageShower.Decrypt(stored, "anahtar"))
        Assert.Equal("gizli-Şifre 123", MessageShower.Transform(MessageShower.Encode("gizli-Şifre 123", "k2"), "k2"))
        Assert.Equal("gizli-Şifre 123", MessageShower.BuildText(MessageShower.Transform("gizli-Şifre 123", "k3"), "k3"))
        Assert.Equal("", MessageShower.Decrypt("", "anahtar"))
    End Sub

    <Fact>
    Public Sub AnotherKeyDoesNotReturnThePassword()
        Dim stored As String = MessageShower.Encrypt("gizli", "anahtar")
        Dim other As String = Nothing
        Try
            other = MessageShower.Decrypt(stored, "baska")
        Catch ex As Security.Cryptography.CryptographicException
        End Try
        Assert.NotEqual("gizli", other)
    End Sub
End Class
