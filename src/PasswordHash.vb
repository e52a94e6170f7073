''' <summary>
''' Turns a password into what the settings keep: a random salt and the PBKDF2 (SHA-256) hash
''' of the password with it, both in Base64, joined by ":". An empty password stays empty, so
''' that the next start asks for a password again, as it did before.
''' </summary>
Module PasswordHash
    Function HashPassword(ByVal password As String) As String
        If password = "" Then Return ""
        Dim salt(15) As Byte
        Using random As New System.Security.Cryptography.RNGCryptoServiceProvider()
            random.GetBytes(salt)
        End Using
        Using kdf As New System.Security.Cryptography.Rfc2898DeriveBytes(password, salt, 100000, System.Security.Cryptography.HashAlgorithmName.SHA256)
            Return Convert.ToBase64String(salt) & ":" & Convert.ToBase64String(kdf.GetBytes(32))
        End Using
    End Function
End Module
