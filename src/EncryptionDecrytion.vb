' Encrypts and decrypts strings two ways: a password-based AES pair whose key and IV come from
' Rfc2898DeriveBytes, and an RSA pair that exchanges keys as XML strings. The validity-date
' wrappers call the AES pair with a fixed password and turn any failure into a message box. The
' RSA demo first fills the two shared key fields through GenerateKeys and then round-trips a
' sample text.
Imports System.IO
Imports System.Security.Cryptography

Public Class EncryptionDecrytion

    ''' <summary>
    ''' Holds XML key text written by GenerateKeys; EncryptString and DecryptString take their own
    ''' parameters of the same names, which shadow these fields.
    ''' </summary>
    Private Shared publicKey As String
    Private Shared privateKey As String

    Shared Function passwordDecrypt(fileName As String, cryptTxt As String, key As String) As String
        Dim saltBytes() As Byte = New Byte() {
            &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0,
            &H0, &H0, &H0, &H0, &H0
        }

        ' Restores plus signs that were turned into spaces in transit, so the Base64 text still
        ' parses.
        cryptTxt = cryptTxt.Replace(" ", "+")
        Dim cb As Byte() = Convert.FromBase64String(cryptTxt)
        Using encryptor As Aes = Aes.Create()
            Dim pdb As New Rfc2898DeriveBytes(key, saltBytes)
            ' Key and IV are consecutive outputs of one derivation, 32 bytes and then 16 bytes;
            ' passwordEncrypt must ask in the same order, or decryption fails on padding.
            encryptor.Key = pdb.GetBytes(32)
            encryptor.IV = pdb.GetBytes(16)
            Using ms As New MemoryStream()
                Using cs As New CryptoStream(ms, encryptor.CreateDecryptor(), CryptoStreamMode.Write)
                    cs.Write(cb, 0, cb.Length)
                    ' Closing flushes the final padded block into ms; ToArray still works on the
                    ' closed MemoryStream.
                    cs.Close()
                End Using
                ' Reads UTF-16, matching the Unicode encoding in passwordEncrypt.
                cryptTxt = Text.Encoding.Unicode.GetString(ms.ToArray())
            End Using
        End Using
        Return cryptTxt
    End Function

    Shared Function passwordEncrypt(fileName As String, inText As String, key As String) As String
        Dim saltBytes() As Byte = New Byte() {
        &H0, &H0, &H0, &H0, &H0, &H0, &H0, &H0,
        &H0, &H0, &H0, &H0, &H0
    }
        Dim clearBytes As Byte() = Text.Encoding.Unicode.GetBytes(inText)
        Using encryptor As Aes = Aes.Create()
            Dim pdb As New Rfc2898DeriveBytes(key, saltBytes)
            encryptor.Key = pdb.GetBytes(32)
            encryptor.IV = pdb.GetBytes(16)
            Using ms As New MemoryStream()
                Using cs As New CryptoStream(ms, encryptor.CreateEncryptor(), CryptoStreamMode.Write)
                    cs.Write(clearBytes, 0, clearBytes.Length)
                    cs.Close()
                End Using
                ' With default PKCS7 padding, "abcd" is 8 UTF-16 bytes, padded to 16, giving 24
                ' Base64 characters.
                inText = Convert.ToBase64String(ms.ToArray())
            End Using
        End Using
        Return inText
    End Function

    Public Shared Function encryptValidTill(ByVal validTillWithoutEncrypted As String) As String

        Try
            If validTillWithoutEncrypted = "" Then
                Return ""
            End If

            encryptValidTill = passwordEncrypt("", validTillWithoutEncrypted, "key")

        Catch ex As Exception
            MessageBox.Show("Problem!! Some Property has been modified")
            ' On failure, the caller gets the plain input back.
            Return validTillWithoutEncrypted
        End Try
    End Function

    Public Shared Function decryptValidTill(ByVal validTillWithEncrypted As String) As String
        Try
            If validTillWithEncrypted = "" Then
                Return ""
            End If

            decryptValidTill = passwordDecrypt("", validTillWithEncrypted, "key")

        Catch ex As Exception
            MessageBox.Show("Problem!! Some Property has been modified")
            ' Bad Base64 or a wrong key makes decryption throw, so an empty string comes back.
            Return ""
        End Try
    End Function

    Public Shared Function encryptKey(ByVal str As String, ByVal key As String)

        publicKey = "11"
        privateKey = "22"

        ' Generate RSA key pair
        GenerateKeys()

        ' Example data
        Dim originalData As String = "Hello, RSA Encryption!"

        ' Encrypt data using public key
        Dim encryptedData As String = EncryptString(originalData, publicKey)

        ' Decrypt data using private key
        Dim decryptedData As String = DecryptString(encryptedData, privateKey)

        ' Display the results
        MessageBox.Show("Original Data: " & originalData)
        MessageBox.Show("Encrypted Data: " & encryptedData)
        MessageBox.Show("Decrypted Data: " & decryptedData)

        Return Nothing
    End Function

    ''' <summary>
    ''' Each new provider creates a fresh random key, so every call replaces both shared keys with a
    ''' new pair.
    ''' </summary>
    Public Shared Sub GenerateKeys()
        Dim rsaProvider As New RSACryptoServiceProvider()

        ' Generate public and private keys
        publicKey = rsaProvider.ToXmlString(False) ' Exclude private key information for public key
        ' True adds the private parameters to the modulus and exponent, so only this string can
        ' decrypt.
        privateKey = rsaProvider.ToXmlString(True) ' Include private key information for private key
    End Sub

    Public Shared Function EncryptString(data As String, publicKey As String) As String
        Dim rsaProvider As New RSACryptoServiceProvider()
        rsaProvider.FromXmlString(publicKey)

        ' Encrypt the data using the provided public key
        Dim dataBytes As Byte() = System.Text.Encoding.UTF8.GetBytes(data)
        ' False selects PKCS#1 v1.5 padding, which caps the input at the key size minus 11 bytes,
        ' 117 bytes for the default 1024-bit key.
        Dim encryptedBytes As Byte() = rsaProvider.Encrypt(dataBytes, False)

        ' Convert the encrypted bytes to a base64-encoded string
        Dim encryptedText As String = Convert.ToBase64String(encryptedBytes)

        Return encryptedText
    End Function

    Public Shared Function DecryptString(encryptedText As String, privateKey As String) As String
        Dim rsaProvider As New RSACryptoServiceProvider()
        ' Needs the XML from ToXmlString(True); public-only XML cannot decrypt.
        rsaProvider.FromXmlString(privateKey)

        ' Convert the base64-encoded encrypted string back to bytes
        Dim encryptedBytes As Byte() = Convert.FromBase64String(encryptedText)

        ' Decrypt the encrypted bytes using the provided private key
        Dim decryptedBytes As Byte() = rsaProvider.Decrypt(encryptedBytes, False)

        ' Convert the decrypted bytes back to a string
        Dim decryptedText As String = System.Text.Encoding.UTF8.GetString(decryptedBytes)

        ' Decodes as UTF-8, matching EncryptString.
        Return decryptedText
    End Function

End Class
