Imports Xunit

Public Class CypherTests

    <Fact>
    Public Sub TextComesBackFromItsBase64Cipher()
        Dim cypher As New TorleRel.Cypher()
        ' The result must be valid Base64 that decodes to at least one byte, as checked below.
        Dim cipherText As String = cypher.Encrypt("Product key: ABCDE-12345")

        Assert.NotEqual("Product key: ABCDE-12345", cipherText)
        Assert.Equal("Product key: ABCDE-12345", cypher.Decrypt(cipherText))
        Assert.NotEmpty(Convert.FromBase64String(cipherText))
        ' Empty input is expected to decrypt to an empty string rather than throw.
        Assert.Equal(String.Empty, cypher.Decrypt(""))
    End Sub

    <Fact>
    Public Sub BytesComeBackFromWholeBlocks()
        Dim cypher As New TorleRel.Cypher()
        Dim plain As Byte() = {0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10}
        Dim cipher As Byte() = cypher.EncryptByte(plain)

        ' Eleven plain bytes come out as 16, so the output is padded up to a whole block rather
        ' than keeping the input length.
        Assert.Equal(16, cipher.Length)
        Assert.Equal(plain, cypher.DecryptByte(cipher))
    End Sub
End Class
