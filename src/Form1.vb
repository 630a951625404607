Imports System.Security.Cryptography
Imports System.Text

Public Class Form1

    Dim ByteConverter As New UnicodeEncoding
    ''' <summary>
    ''' One key pair lives as long as the form, so both handlers use the same keys.
    ''' </summary>
    Dim RSA As New RSACryptoServiceProvider

    Dim textoPlano() As Byte
    ''' <summary>
    ''' Kept between clicks, because decryption reads these bytes and not the displayed text, so
    ''' encryption must run first.
    ''' </summary>
    Dim textoCifrado() As Byte
    Dim textoDecifrado() As Byte

    Private Sub btnCifrar_Click(sender As Object, e As EventArgs) Handles btnCifrar.Click
        Try
            ' UnicodeEncoding yields UTF-16 bytes, two per ordinary character.
            textoPlano = ByteConverter.GetBytes(Me.txtTexto.Text)
            ' ExportParameters(False) passes only the public key.
            textoCifrado = Criptografia.RSACifra(textoPlano, RSA.ExportParameters(False), False)
            txtTextoCifrado.Text = ByteConverter.GetString(textoCifrado)
        Catch ex As Exception
            MessageBox.Show("Erro :" & ex.Message)
        End Try

    End Sub

    Private Sub bnDecifrar_Click(sender As Object, e As EventArgs) Handles bnDecifrar.Click
        Try
            ' ExportParameters(True) includes the private key, which decryption needs.
            textoDecifrado = Criptografia.RSADecifra(textoCifrado, RSA.ExportParameters(True), False)
            txtTextoDecifrado.Text = ByteConverter.GetString(textoDecifrado)
        Catch ex As Exception
            MessageBox.Show("Erro :" & ex.Message)
        End Try
    End Sub

End Class
