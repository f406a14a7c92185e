Imports System.IdentityModel.Tokens
Imports System.Security.Cryptography.X509Certificates
Imports SylaNia.ExcelFunction
Imports Xunit

Public Class SecurityTests
    Inherits JobTest

    Public Sub New(server As FendarenFixture)
        MyBase.New(server)
    End Sub

    <Theory>
    <InlineData("AutoWizard", "AW_NAV", True)>
    <InlineData("AutoWizard", "AW_TRN", False)>
    <InlineData("ReportWizard", "rpt_fundlist", True)>
    <InlineData("ReportWizard", "RPT_AUDIT", False)>
    <InlineData("OtherModule", "AW_NAV", False)>
    Public Sub ApplyDataPermission_FollowsTheUsersRoles(moduleName As String, item As String, allowed As Boolean)
        Connect(FendarenFixture.Wcf)
        Assert.Equal(allowed, SecurityManager.ApplyDataPermission(moduleName, item))
    End Sub

    <Fact>
    Public Sub ApplyDataPermission_NeedsTheVisibleProperty()
        ' A second user, whose roles allow the report item but not AW_NAV.
        Connect(FendarenFixture.Wcf, "dave", "Dark@Sun8")
        Assert.False(SecurityManager.ApplyDataPermission("AutoWizard", "AW_NAV"))
        Assert.True(SecurityManager.ApplyDataPermission("ReportWizard", "RPT_FUNDLIST"))
    End Sub

    <Fact>
    Public Sub RsaAesEncrypt_PacksTheWrappedKeyTheIVAndTheCipherText()
        ' The package comes back as decimal byte values joined by commas, and these are parsed
        ' back into bytes.
        Dim package As Byte() = SecurityManager.RsaAesEncrypt("hello").Split(","c).Select(Function(b) Byte.Parse(b)).ToArray()
        ' 128 bytes of RSA-wrapped AES key (a 1024-bit key), 16 of IV, then "hello" in UTF-16 as one AES block
        Assert.Equal(128 + 16 + 16, package.Length)
        ' Two encryptions of the same text differ, so something random is drawn on each call.
        Assert.NotEqual(SecurityManager.RsaAesEncrypt("hello"), SecurityManager.RsaAesEncrypt("hello"))
    End Sub

    ''' <summary>
    ''' Base64 DER certificates. Once trusted, the validator must accept the first and reject the
    ''' second.
    ''' </summary>
    Private Const FendarenCA As String = "MIICJDCCAY2gAwIBAgIUOWcLEcZjGMcCIaFO3aWJ58XEzZwwDQYJKoZIhvcNAQELBQAwJDETMBEGA1UEAwwKRmVuZGFyZW5DQTENMAsGA1UECgwEVGVzdDAeFw0yNjEyMTUwMTA2MzJaFw0zNjEyMTIwMTA2MzJaMCQxEzARBgNVBAMMCkZlbmRhcmVuQ0ExDTALBgNVBAoMBFRlc3QwgZ8wDQYJKoZIhvcNAQEBBQADgY0AMIGJAoGBAKYEidgFTi4ZS90CLMid1/CspTghUm8ig7dpJEII+99/zefQw8Ojt3sfoW1HHrgKNZG5MEpNcNy2bTt9CXSVlM74RP48CIP3LNSGjBzt1/Reu4VGZZ/YN1/hONMpaTREmdka8diI6wUmDvZwyIwd+pkc9sTQep7P0LpEHEqRSJqfAgMBAAGjUzBRMB0GA1UdDgQWBBQ9J1jROQp//tvj6iMJ7IRTTb4nWTAfBgNVHSMEGDAWgBQ9J1jROQp//tvj6iMJ7IRTTb4nWTAPBgNVHRMBAf8EBTADAQH/MA0GCSqGSIb3DQEBCwUAA4GBABIudeXQamZTg0Hu1b5t4sByEEA9GSHJYFxwfHY/+83JdmiQLjzQC9AhsmjbMvlNdC2ZECljRV4XHkksacZVIWCnmjvG+HivSu506i8+/6HmCAU09FeBjDM6cqU6QtV4WnAiMVz0TCTE3iS82nMVjfblVnMuJzXcb+bMgGfNnuEY"
    Private Const StrangerCA As String = "MIICIDCCAYmgAwIBAgIUSrHPD1sbREnfj7rfLy3QQ2wwGG4wDQYJKoZIhvcNAQELBQAwIjERMA8GA1UEAwwIU3RyYW5nZXIxDTALBgNVBAoMBFRlc3QwHhcNMjYxMjE1MDEwNjMyWhcNMzYxMjEyMDEwNjMyWjAiMREwDwYDVQQDDAhTdHJhbmdlcjENMAsGA1UECgwEVGVzdDCBnzANBgkqhkiG9w0BAQEFAAOBjQAwgYkCgYEAsHtso8l4ryLZz2YJYxxh9SaFKrJpdr5D58Shqy/UeKbMwypo/vZ6tDNot+j35W4zlAARmYLhDytwtr82YlEImYsKJ4Tg6j+GLJAav8/a4CDGAfBA0ZTCVQ+mbfMeBrrjLc+99RPUttU7+hPp0xhm3LvBaaGpiwQpdqd08Tm7c3cCAwEAAaNTMFEwHQYDVR0OBBYEFFRdzSVLXAB2pH4Vkodvaw8Bgvn5MB8GA1UdIwQYMBaAFFRdzSVLXAB2pH4Vkodvaw8Bgvn5MA8GA1UdEwEB/wQFMAMBAf8wDQYJKoZIhvcNAQELBQADgYEAB5O0mHWmkuIKI61LOW8CzAlYk9iNs2xGystG/5rD/R5o5/0NunaCfRUzArYjqAlkCAu341QCS7y95N1MoHgBhU44Za2/hM97lq9D8HhR5frA4ucMRQpcnbK0W/C5BSadvOeyNvGdxfJMNEJcYnEwVkSY3/mZE5g/1tIFdbJ0Xzw="

    <Fact>
    Public Sub MyX509Validator_AcceptsOnlyATrustedCertificateIssuedToFendarenCA()
        Dim validator As New MyX509Validator()
        Dim fendaren As New X509Certificate2(Convert.FromBase64String(FendarenCA))
        Dim stranger As New X509Certificate2(Convert.FromBase64String(StrangerCA))
        ' Passing Nothing is refused before any checks on the chain.
        Assert.Throws(Of ArgumentNullException)(Sub() validator.Validate(Nothing))
        ' a self-signed FendarenCA that this machine does not trust
        Assert.ThrowsAny(Of SystemException)(Sub() validator.Validate(fendaren))
        ' Adding both certificates to the current user's Root store makes both chains trusted. The
        ' stranger's rejection then shows that trust alone is not enough.
        Dim roots As New X509Store(StoreName.Root, StoreLocation.CurrentUser)
        roots.Open(OpenFlags.ReadWrite)
        Dim trusted As New X509Certificate2Collection({fendaren, stranger})
        roots.AddRange(trusted)
        Try
            validator.Validate(fendaren)
            Assert.Throws(Of SecurityTokenValidationException)(Sub() validator.Validate(stranger))
        Finally
            ' Runs even when an assertion fails, so the user's trusted roots are left as they
            ' were.
            roots.RemoveRange(trusted)
            roots.Close()
        End Try
    End Sub
End Class
