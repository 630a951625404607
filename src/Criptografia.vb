''' <summary>
''' Encrypts and decrypts bytes with the RSA key handed in; the third argument chooses OAEP padding (False: PKCS#1 v1.5).
''' </summary>
Public Class Criptografia

    Public Shared Function RSACifra(dados As Byte(), chave As RSAParameters, usarOAEP As Boolean) As Byte()
        Using rsa As New RSACryptoServiceProvider
            rsa.ImportParameters(chave)
            Return rsa.Encrypt(dados, usarOAEP)
        End Using
    End Function

    Public Shared Function RSADecifra(dados As Byte(), chave As RSAParameters, usarOAEP As Boolean) As Byte()
        Using rsa As New RSACryptoServiceProvider
            rsa.ImportParameters(chave)
            Return rsa.Decrypt(dados, usarOAEP)
        End Using
    End Function

End Class
