Imports System.Security.Cryptography
Imports System.Text

'Symmetric encryption of short texts (the proxy password, the web-service key): AES with a key
'made from the key text of any length, a new IV before each text, the result in Base64.
Public Class EncryptString

    Private Key() As Byte

    Public Sub New(ByVal KeyText As String)
        Key = SHA256.Create().ComputeHash(Encoding.UTF8.GetBytes(KeyText))
    End Sub

    Public Function EncryptData(ByVal PlainText As String) As String
        Dim Cipher As Aes = Aes.Create()
        Cipher.Key = Key
        Dim Data() As Byte = Encoding.UTF8.GetBytes(PlainText)
        Dim Result() As Byte = Cipher.CreateEncryptor().TransformFinalBlock(Data, 0, Data.Length)
        Dim Output(Cipher.IV.Length + Result.Length - 1) As Byte
        Cipher.IV.CopyTo(Output, 0)
        Result.CopyTo(Output, Cipher.IV.Length)
        Return Convert.ToBase64String(Output)
    End Function

    Public Function DecryptData(ByVal CipherText As String) As String
        If CipherText = "" Then Return ""
        Dim Data() As Byte = Convert.FromBase64String(CipherText)
        Dim Cipher As Aes = Aes.Create()
        Cipher.Key = Key
        Dim IV(15) As Byte
        Array.Copy(Data, IV, 16)
        Cipher.IV = IV
        Return Encoding.UTF8.GetString(Cipher.CreateDecryptor().TransformFinalBlock(Data, 16, Data.Length - 16))
    End Function

End Class
