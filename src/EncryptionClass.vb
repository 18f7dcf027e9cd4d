Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Symmetric encryption of short texts (passwords, the full-version flag) with a pass phrase:
''' TripleDES keyed by the phrase's MD5 hash, the result as Base64 text.
''' </summary>
Public Class EncryptionClass

    Public Shared Function Encrypt(ByVal text As String, ByVal key As String) As String
        Dim data() As Byte = Encoding.UTF8.GetBytes(text)
        Using cipher = CreateCipher(key), encryptor = cipher.CreateEncryptor()
            Return Convert.ToBase64String(encryptor.TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function

    Public Shared Function Decrypt(ByVal text As String, ByVal key As String) As String
        Dim data() As Byte = Convert.FromBase64String(text)
        Using cipher = CreateCipher(key), decryptor = cipher.CreateDecryptor()
            Return Encoding.UTF8.GetString(decryptor.TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function

    Private Shared Function CreateCipher(ByVal key As String) As TripleDES
        Dim cipher As TripleDES = TripleDES.Create()
        Using md5hash As MD5 = MD5.Create()
            cipher.Key = md5hash.ComputeHash(Encoding.UTF8.GetBytes(key))
        End Using
        cipher.Mode = CipherMode.ECB
        Return cipher
    End Function
End Class
