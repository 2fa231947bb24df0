' Encrypts and decrypts strings with Triple DES, using a key and IV taken from SHA-1 hashes of
' fixed strings and sized to the algorithm. EncryptData encodes the text as UTF-16, writes it
' through an encrypting CryptoStream into memory and returns Base64. DecryptData reverses each
' step, so it only accepts text produced with the same key and IV.
Imports System.Text
Imports System.Security.Cryptography
Imports System.IO

Public NotInheritable Class Simple3Des
    Private TripleDes As New TripleDESCryptoServiceProvider

    Private Function TruncateHash(ByVal key As String, ByVal length As Integer) As Byte()
        Dim sha1 As New SHA1CryptoServiceProvider
        Dim keyBytes() As Byte = System.Text.Encoding.Unicode.GetBytes(key)
        Dim hash() As Byte = sha1.ComputeHash(keyBytes)
        ' ReDim Preserve sets the 20-byte SHA-1 result to the requested size. A 192-bit key asks
        ' for 24 bytes, so four zero bytes are added at the end. The 64-bit block asks for 8
        ' bytes, so the hash is cut to its first 8.
        ReDim Preserve hash(length - 1)
        Return hash
    End Function
    Sub New()
        TripleDes.Key = TruncateHash("<ENCRYPTION_KEY>", TripleDes.KeySize \ 8)
        TripleDes.IV = TruncateHash("<ENCRYPTION_IV>", TripleDes.BlockSize \ 8)
    End Sub

    Public Function EncryptData(ByVal plaintext As String) As String
        Dim plaintextBytes() As Byte = Encoding.Unicode.GetBytes(plaintext)
        Dim ms As New System.IO.MemoryStream
        Dim encStream As New CryptoStream(ms, TripleDes.CreateEncryptor(), CryptoStreamMode.Write)
        encStream.Write(plaintextBytes, 0, plaintextBytes.Length)
        encStream.FlushFinalBlock()

        Return Convert.ToBase64String(ms.ToArray)
    End Function

    Public Function DecryptData(ByVal encryptedtext As String) As String
        Dim encryptedBytes() As Byte = Convert.FromBase64String(encryptedtext)
        Dim ms As New System.IO.MemoryStream
        Dim decStream As New CryptoStream(ms, TripleDes.CreateDecryptor(), CryptoStreamMode.Write)

        decStream.Write(encryptedBytes, 0, encryptedBytes.Length)
        decStream.FlushFinalBlock()

        Return Encoding.Unicode.GetString(ms.ToArray)
    End Function
End Class
