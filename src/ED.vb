' Encrypts and decrypts UTF-16 text with TripleDES, with both directions building their cipher
' through method from the same passphrase. encrypt returns raw ciphertext bytes, but decrypt takes
' a Base64 string, so callers must Base64-encode encrypt's output before passing it back.
Imports System.Security.Cryptography

Public Class ED
Public Shared Function method(ByVal key As String) As TripleDES

        Dim md5 As New MD5CryptoServiceProvider()
        Dim tDES As New TripleDESCryptoServiceProvider()
        ' The 16-byte MD5 digest of the passphrase's UTF-16 bytes is used as a two-key TripleDES
        ' key.
        tDES.Key = md5.ComputeHash(System.Text.UnicodeEncoding.Unicode.GetBytes(key))
        ' BlockSize is 64 bits, so the upper bound 64 / 8 - 1 = 7 gives an 8-byte IV.
        tDES.IV = New Byte(CInt(tDES.BlockSize / 8 - 1)) {}
        Return tDES

    End Function

    Public Shared Function encrypt(ByVal value As String, ByVal key As String) As Byte()

        Dim tDES As TripleDES = method(key)
        Dim encryptor As ICryptoTransform = tDES.CreateEncryptor()
        Dim buffer As Byte() = System.Text.UnicodeEncoding.Unicode.GetBytes(value)
        Return encryptor.TransformFinalBlock(buffer, 0, buffer.Length)

    End Function

    Public Shared Function decrypt(ByVal value As String, ByVal key As String) As String

        Dim buffer As Byte() = Convert.FromBase64String(value)
        Dim tDES As TripleDES = method(key)
        Dim decryptor As ICryptoTransform = tDES.CreateDecryptor()
        Dim bytearray As Byte() = decryptor.TransformFinalBlock(buffer, 0, buffer.Length)
        Return System.Text.UnicodeEncoding.Unicode.GetString(bytearray)

    End Function

End Class
