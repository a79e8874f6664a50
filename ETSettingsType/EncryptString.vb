Imports System.Security.Cryptography
Imports System.Text

''' <summary>
''' Symmetric encryption of short texts with the key text it is given: AES, its key and IV taken
''' from hashes of the key text, so the same key always decrypts what it encrypted. The result is
''' Base64 text, fit for an XML settings file.
''' </summary>
Public Class EncryptString
    Private ReadOnly theKey As Byte()
    Private ReadOnly theIV As Byte()

    Public Sub New(ByVal key As String)
        Dim keyBytes As Byte() = Encoding.UTF8.GetBytes(If(key, ""))
        Using sha As SHA256 = SHA256.Create()
            theKey = sha.ComputeHash(keyBytes)
        End Using
        Using md As MD5 = MD5.Create()
            theIV = md.ComputeHash(keyBytes)
        End Using
    End Sub

    Public Function EncryptData(ByVal plainText As String) As String
        Using alg As New RijndaelManaged With {.BlockSize = 128}
            Dim data As Byte() = Encoding.UTF8.GetBytes(If(plainText, ""))
            Return Convert.ToBase64String(alg.CreateEncryptor(theKey, theIV).TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function

    ''' <summary>
    ''' Throws CryptographicException or FormatException when the text was not made with this key.
    ''' </summary>
    Public Function DecryptData(ByVal encryptedText As String) As String
        Using alg As New RijndaelManaged With {.BlockSize = 128}
            Dim data As Byte() = Convert.FromBase64String(encryptedText)
            Return Encoding.UTF8.GetString(alg.CreateDecryptor(theKey, theIV).TransformFinalBlock(data, 0, data.Length))
        End Using
    End Function
End Class
