Public Class EncryptionTests

    <Fact>
    Public Sub PasswordGivesTheTextBackOnlyWithTheSamePassword()
        Dim Encrypted As String = crypt.EncryptString128Bit("Dear diary", "secret")

        Assert.NotEqual("Dear diary", Encrypted)
        Assert.Equal("Dear diary", crypt.DecryptString128Bit(Encrypted, "secret"))
        Assert.NotEqual("Dear diary", crypt.DecryptString128Bit(Encrypted, "another"))
    End Sub

End Class
