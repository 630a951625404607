''' <summary>
''' Checks that the RSA helpers reject bad input, using the key pair the field below creates for
''' each test instance.
''' </summary>
Public Class CriptografiaTests

    Private ReadOnly rsa As New RSACryptoServiceProvider

    <Fact>
    Public Sub TextTooLongForTheKeyIsRefused()
        ' A 200-byte block exceeds the PKCS#1 v1.5 limit for a 1024-bit default key (128 - 11 =
        ' 117 bytes), so encryption throws.
        Assert.ThrowsAny(Of CryptographicException)(
            Function() CriptografiaAssimetrica_RSA_VBNET.Criptografia.RSACifra(New Byte(199) {}, rsa.ExportParameters(False), False))
    End Sub

    <Fact>
    Public Sub DecryptingWithNoCiphertextIsRefused()
        ' ThrowsAny also accepts subclasses such as ArgumentNullException; the private parameters
        ' are exported because decryption needs them.
        Assert.ThrowsAny(Of ArgumentException)(
            Function() CriptografiaAssimetrica_RSA_VBNET.Criptografia.RSADecifra(Nothing, rsa.ExportParameters(True), False))
    End Sub

End Class
