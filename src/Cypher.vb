''' <summary>
''' Encrypts and decrypts with Triple DES using the fixed 24-byte key and 8-byte IV held in the
''' fields, so any instance can reverse what another produced. Each method builds a new provider per
''' call, pushes its input through a CryptoStream into a MemoryStream, flushes the final block, then
''' copies the stream into an array. The string pair adds UTF-16 encoding and Base64, and the byte
''' pair works on raw arrays. The provider's default CBC mode and PKCS7 padding apply, so ciphertext
''' is always a whole number of 8-byte blocks.
''' </summary>
Public Class Cypher

    ' Placeholder key material; replace with the product's own values.
    Private key As Byte() = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, _
        14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24}
    ''' <summary>
    ''' The IV length matches the 8-byte block size, and because it is the same on every call, equal
    ''' inputs always give equal outputs.
    ''' </summary>
    Private iv As Byte() = {1, 2, 3, 4, 5, 6, 7, 8}

    Public Function Encrypt(ByVal plainText As String) As String
        ' "abc" becomes 6 UTF-16 bytes, which padding fills to one 8-byte block, and Base64 turns
        ' that into 12 characters.
        Dim inputInBytes As Byte() = System.Text.Encoding.Unicode.GetBytes(plainText)
        Dim des As New System.Security.Cryptography.TripleDESCryptoServiceProvider()
        Dim ic As System.Security.Cryptography.ICryptoTransform = des.CreateEncryptor(Me.key, Me.iv)
        Dim ms As System.IO.MemoryStream = New System.IO.MemoryStream()

        Dim cs As System.Security.Cryptography.CryptoStream = New System.Security.Cryptography.CryptoStream(ms, ic, System.Security.Cryptography.CryptoStreamMode.Write)

        cs.Write(inputInBytes, 0, inputInBytes.Length)
        ' Without this, the final padded block never reaches ms.
        cs.FlushFinalBlock()
        ' Writing leaves the stream at its end, so it must be rewound before reading.
        ms.Position = 0
        ' VB array bounds are upper indexes, so this holds exactly ms.Length bytes.
        Dim outputInBytes As Byte() = New Byte(ms.Length - 1) {}
        ms.Read(outputInBytes, 0, ms.Length)
        cs.Close()
        Return Convert.ToBase64String(outputInBytes)
    End Function

    Public Function Decrypt(ByVal inputString As String) As String
        ' Encrypt never returns an empty string, because even empty text encrypts to a full
        ' padding block.
        If inputString.Length = 0 Then
            Return String.Empty
        End If

        ' Input that is not valid Base64 throws FormatException here.
        Dim inputInBytes As Byte() = Convert.FromBase64String(inputString)
        Dim des As New System.Security.Cryptography.TripleDESCryptoServiceProvider()
        Dim ic As System.Security.Cryptography.ICryptoTransform = des.CreateDecryptor(Me.key, Me.iv)
        Dim ms As System.IO.MemoryStream = New System.IO.MemoryStream()

        Dim cs As System.Security.Cryptography.CryptoStream = New System.Security.Cryptography.CryptoStream(ms, ic, System.Security.Cryptography.CryptoStreamMode.Write)
        cs.Write(inputInBytes, 0, inputInBytes.Length)
        ' Input whose length is not a multiple of 8, or whose decrypted padding is not valid,
        ' throws CryptographicException here.
        cs.FlushFinalBlock()
        ms.Position = 0
        Dim outputInBytes As Byte() = New Byte(ms.Length - 1) {}
        ms.Read(outputInBytes, 0, ms.Length)
        cs.Close()

        ' This must use the same encoding as Encrypt.
        Return System.Text.Encoding.Unicode.GetString(outputInBytes)
    End Function

    Public Function EncryptByte(ByVal inputInBytes As Byte()) As Byte()
        Dim des As New System.Security.Cryptography.TripleDESCryptoServiceProvider()
        Dim ic As System.Security.Cryptography.ICryptoTransform = des.CreateEncryptor(Me.key, Me.iv)
        Dim ms As System.IO.MemoryStream = New System.IO.MemoryStream()

        Dim cs As System.Security.Cryptography.CryptoStream = New System.Security.Cryptography.CryptoStream(ms, ic, System.Security.Cryptography.CryptoStreamMode.Write)

        cs.Write(inputInBytes, 0, inputInBytes.Length)
        ' A 16-byte input gets a whole extra padding block, giving 24 bytes.
        cs.FlushFinalBlock()
        ms.Position = 0
        Dim outputInBytes As Byte() = New Byte(ms.Length - 1) {}
        ms.Read(outputInBytes, 0, ms.Length)
        cs.Close()
        Return outputInBytes
    End Function

    Public Function DecryptByte(ByVal inputInBytes As Byte()) As Byte()
        Dim des As New System.Security.Cryptography.TripleDESCryptoServiceProvider()
        Dim ic As System.Security.Cryptography.ICryptoTransform = des.CreateDecryptor(Me.key, Me.iv)
        Dim ms As System.IO.MemoryStream = New System.IO.MemoryStream()

        Dim cs As System.Security.Cryptography.CryptoStream = New System.Security.Cryptography.CryptoStream(ms, ic, System.Security.Cryptography.CryptoStreamMode.Write)
        cs.Write(inputInBytes, 0, inputInBytes.Length)
        cs.FlushFinalBlock()
        ms.Position = 0
        Dim outputInBytes As Byte() = New Byte(ms.Length - 1) {}
        ' Padding has already been removed, so the result has the original plaintext length.
        ms.Read(outputInBytes, 0, ms.Length)
        cs.Close()

        Return outputInBytes
    End Function

End Class
