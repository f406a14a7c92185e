' Stands in for CCryptorEngine of the maker's common library (FendarenCommonLib), which no registry
' serves: only Encrypt, as SecurityManager calls it. It encrypts as ClassExcelFunction's own Encrypt
' does (TripleDES, ECB, PKCS7, MD5-hashed key, Base64), since one server reads both.
Imports System.Security.Cryptography
Imports System.Text

Public Class CCryptorEngine

    Public Shared Function Encrypt(toEncrypt As String, useHashing As Boolean, key As String) As String
        Dim keyArray As Byte()
        Dim toEncryptArray As Byte() = Encoding.UTF8.GetBytes(toEncrypt)

        If useHashing Then
            Using hashmd5 As New MD5CryptoServiceProvider
                keyArray = hashmd5.ComputeHash(Encoding.UTF8.GetBytes(key))
            End Using
        Else
            keyArray = Encoding.UTF8.GetBytes(key)
        End If

        Using tdes As New TripleDESCryptoServiceProvider
            tdes.Key = keyArray
            tdes.Mode = CipherMode.ECB
            tdes.Padding = PaddingMode.PKCS7
            Dim resultArray As Byte() = tdes.CreateEncryptor().TransformFinalBlock(toEncryptArray, 0, toEncryptArray.Length)
            Return Convert.ToBase64String(resultArray, 0, resultArray.Length)
        End Using
    End Function

End Class
