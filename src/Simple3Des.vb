Imports System.Security.Cryptography

' Encrypts and decrypts the entries' user names and passwords: TripleDES, with the key and IV made
' from the key string by a SHA1 hash, and the encrypted text kept as Base64 in the Entry table.
Public NotInheritable Class Simple3Des
    Private ReadOnly tripleDes As New TripleDESCryptoServiceProvider

    Public Sub New(ByVal key As String)
        Dim hash() As Byte = New SHA1CryptoServiceProvider().ComputeHash(System.Text.Encoding.Unicode.GetBytes(key))
        ' The 20-byte hash, padded with zeros, is the 24-byte key; its first 8 bytes are the IV.
        ReDim Preserve hash(tripleDes.KeySize \ 8 - 1)
        tripleDes.Key = hash
        ReDim Preserve hash(tripleDes.BlockSize \ 8 - 1)
        tripleDes.IV = hash
    End Sub

    Public Function EncryptData(ByVal plaintext As String) As String
        Dim plaintextBytes() As Byte = System.Text.Encoding.Unicode.GetBytes(plaintext)
        Return Convert.ToBase64String(tripleDes.CreateEncryptor().TransformFinalBlock(plaintextBytes, 0, plaintextBytes.Length))
    End Function

    ' Text encrypted under another key fails with a CryptographicException.
    Public Function DecryptData(ByVal encryptedtext As String) As String
        Dim encryptedBytes() As Byte = Convert.FromBase64String(encryptedtext)
        Return System.Text.Encoding.Unicode.GetString(tripleDes.CreateDecryptor().TransformFinalBlock(encryptedBytes, 0, encryptedBytes.Length))
    End Function
End Class
