Option Compare Text

Imports FendarenCommonLib.CCryptorEngine
Imports FendarenCommonLib.MdlGlobal
Imports System.IO
Imports System.Text
Imports System.Security.Cryptography
Imports System.ServiceModel
Public Class SecurityManager

    Private Const Key1 As String = "<FIRST_LAYER_KEY>"
    Private Const Key2 As String = "<SECOND_LAYER_KEY>"
    Public Shared SecurityInterval As Integer
    ''' <summary>
    ''' Must be assigned before ApplyDataPermission, which reads U_ID from it.
    ''' </summary>
    Public Shared CurrentUser As RS_Setting.dsClSecurity._UserRow
    Private Shared CurUser As String
    Private Shared CurPass As String
    ''' <summary>
    ''' Holds only the RSA public modulus and exponent, so RsaAesEncrypt can encrypt with it but
    ''' nothing here can decrypt.
    ''' </summary>
    Private Shared ReadOnly _publicEncryptionkey As String = "<RSAKeyValue><Modulus>5ITr4BphI4gQt4KI3kbcYVdgYXU6CSuH3k+GpnzBmo6tG0BHaSk3Cuk+ACZKvwa7Hh0toTobPEnKz4/O++2kS1AUNJoIK+9q5MlOPkgj/AVWW89uZQZGbs30Lh14CvoNz1EeoqtlP4gyyBJ61HaNgF8W9EvZDX9tEA4LYuYGArU=</Modulus><Exponent>AQAB</Exponent></RSAKeyValue>"

    Public Shared Function BuildAuthenticationString(ByVal User As String, ByVal Pass As String) As String
        Dim ServerDateTime As Date = FendarenServices.SecurityService.GetServerTime
        CurUser = User
        CurPass = Pass
        ' The inner key depends on the server clock, not the local clock. At 14:05 server time,
        ' Hour 14 and Minute 5 give the suffix "GGG145", with no zero padding. The outer layer
        ' then prefixes the formatted server time with "@@@" and encrypts again under Key2.
        Dim IntermediateString As String = Encrypt(String.Format("{0}###{1}", User, Pass), True, String.Format("{0}GGG{1}{2}", Key1, ServerDateTime.Hour, ServerDateTime.Minute))
        Return Encrypt(String.Format("{0}@@@{1}", Format(ServerDateTime, g_DefaultDateTimeFormatString), IntermediateString), True, Key2)
    End Function

    Public Shared Function ApplyDataPermission(ByVal v_strModule As String, ByVal v_strData As String) As Boolean
        ' Option Compare Text makes "=" on strings case-insensitive in this file. So the module
        ' test and the AutoWizard comparisons already ignore case, just as the UCase calls do in
        ' the ReportWizard branch.
        If v_strModule = "AutoWizard" Then
            Dim UserDataPermission As RS_Security.dsClSecurity.v_UserRolePermissionDataTable = FendarenServices.SecurityService.GetUserFormPermission(CurrentUser.U_ID, v_strModule)
            If UserDataPermission.Rows.Count > 0 Then
                For i As Integer = 0 To UserDataPermission.Rows.Count - 1
                    ' AndAlso evaluates CBool only for rows whose item and property already match.
                    ' A matching row whose PropertyValue cannot be converted to Boolean makes the
                    ' call throw instead of returning False.
                    If UserDataPermission(i).qItemID = v_strData AndAlso UserDataPermission(i).PropertyName = "Visible" AndAlso CBool(UserDataPermission(i).PropertyValue) Then
                        Return True
                    End If
                Next
            End If
        End If
        If v_strModule = "ReportWizard" Then
            Dim UserDataPermission As RS_Security.dsClSecurity.v_UserRolePermissionDataTable = FendarenServices.SecurityService.GetUserFormPermission(CurrentUser.U_ID, v_strModule)
            If UserDataPermission.Rows.Count > 0 Then
                For i As Integer = 0 To UserDataPermission.Rows.Count - 1
                    If UCase(UserDataPermission(i).qItemID) = UCase(v_strData) AndAlso UCase(UserDataPermission(i).PropertyName) = "VISIBLE" AndAlso CBool(UserDataPermission(i).PropertyValue) Then
                        Return True
                    End If
                Next
            End If
        End If
        ' Reached for any other module, or when no row grants Visible = True. An empty permission
        ' table also ends here.
        Return False
    End Function


    Public Shared Function RsaAesEncrypt(ByVal data As String) As String
        Dim rsa As RSA = New RSACryptoServiceProvider()
        rsa.FromXmlString(_publicEncryptionkey)
        Dim dataBytes As Byte() = (New UnicodeEncoding()).GetBytes(data)
        ' Aes.Create generates a fresh random key and IV on each call, so the same input encrypts
        ' differently every time.
        Dim aesProvider As SymmetricAlgorithm = Aes.Create()
        Dim encryptedBytes As Byte() = aesProvider.CreateEncryptor().TransformFinalBlock(dataBytes, 0, dataBytes.Length)
        Dim encryptedAesKey As Byte() = New RSAPKCS1KeyExchangeFormatter(rsa).CreateKeyExchange(aesProvider.Key)
        ' The package layout is: the RSA-encrypted AES key (as long as the RSA modulus), then the
        ' IV (16 bytes for AES), then the ciphertext. The ciphertext is the UTF-16 input padded up
        ' to whole 16-byte blocks, so "ab" (4 bytes) becomes 16 bytes.
        Dim encryptedPackage As Byte() = New Byte(encryptedAesKey.Length + aesProvider.IV.Length + encryptedBytes.Length - 1) {}
        System.Buffer.BlockCopy(encryptedAesKey, 0, encryptedPackage, 0, encryptedAesKey.Length)
        System.Buffer.BlockCopy(aesProvider.IV, 0, encryptedPackage, encryptedAesKey.Length, aesProvider.IV.Length)
        System.Buffer.BlockCopy(encryptedBytes, 0, encryptedPackage, encryptedAesKey.Length + aesProvider.IV.Length, encryptedBytes.Length)
        Dim i As Integer = 0
        Dim sb As New StringBuilder()
        For Each b As Byte In encryptedPackage
            i += 1
            sb.Append(b)
            ' Adds commas only between bytes, so bytes 7, 200 and 0 become "7,200,0" with no
            ' trailing comma.
            If i < encryptedPackage.Count() Then
                sb.Append(",")
            End If
        Next
        Return sb.ToString()
    End Function

End Class

Public Class MyX509Validator
    Inherits System.IdentityModel.Selectors.X509CertificateValidator
    Public Overrides Sub Validate(ByVal certificate As System.Security.Cryptography.X509Certificates.X509Certificate2)
        If certificate Is Nothing Then
            Throw New ArgumentNullException("certificate")
        End If
        ' ChainTrust throws if the certificate does not chain to a trusted root, so the subject
        ' check below runs only for certificates that pass.
        System.IdentityModel.Selectors.X509CertificateValidator.ChainTrust.Validate(certificate)
        ' String.Contains is ordinal and case-sensitive regardless of Option Compare Text, so the
        ' subject must contain this exact text.
        If certificate.SubjectName.Name.Contains("CN=FendarenCA") = False Then
            Throw New System.IdentityModel.Tokens.SecurityTokenValidationException("Certificated was not issued by thrusted issuer")
        End If
    End Sub
End Class
