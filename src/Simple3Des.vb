Public NotInheritable Class Simple3Des
    Private TripleDes As New TripleDESCryptoServiceProvider
    Private check(7) As Byte

    ''' <summary>
    ''' One hash of the password gives the key, the IV and a check value, so the same password
    ''' always gives the same cipher. The empty string is a valid password.
    ''' </summary>
    Sub New(ByVal key As String)
        Dim hash As Byte() = SHA512.Create().ComputeHash(Text.Encoding.Unicode.GetBytes(key))
        Dim iv(7) As Byte
        Array.Copy(hash, 24, iv, 0, 8)
        Array.Copy(hash, 32, check, 0, 8)
        ReDim Preserve hash(23)
        TripleDes.Key = hash
        TripleDes.IV = iv
    End Sub

    Public Function EncryptData(ByVal plaintext As String) As String
        Dim plaintextBytes As Byte() = check.Concat(Text.Encoding.Unicode.GetBytes(plaintext)).ToArray()
        Dim encrypted As Byte() = TripleDes.CreateEncryptor().TransformFinalBlock(plaintextBytes, 0, plaintextBytes.Length)
        Return Convert.ToBase64String(encrypted)
    End Function

    ''' <summary>
    ''' Throws CryptographicException when the password is not the one the text was encoded with.
    ''' </summary>
    Public Function DecryptData(ByVal encryptedtext As String) As String
        Dim encryptedBytes As Byte() = Convert.FromBase64String(encryptedtext)
        Dim plaintextBytes As Byte() = TripleDes.CreateDecryptor().TransformFinalBlock(encryptedBytes, 0, encryptedBytes.Length)
        ' The padding alone lets about one wrong password in 256 through; the check value does not.
        If plaintextBytes.Length < 8 OrElse Not plaintextBytes.Take(8).SequenceEqual(check) Then
            Throw New CryptographicException("The password does not fit the encoded text.")
        End If
        Return Text.Encoding.Unicode.GetString(plaintextBytes, 8, plaintextBytes.Length - 8)
    End Function
End Class
