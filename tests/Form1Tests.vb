''' <summary>
''' Drives the form in-process. Each test shows it, looks controls up by name among the form's
''' direct children, and asserts on their text or image.
''' </summary>
Public Class Form1Tests

    <Fact>
    Public Sub WindowOpensWithTitleAndPicture()
        Using form As New CriptografiaAssimetrica_RSA_VBNET.Form1
            form.Show()
            Assert.Equal("Implementação da classe RSACryptoServiceProvider", form.Text)
            Assert.NotNull(CType(form.Controls("PictureBox1"), PictureBox).Image)
        End Using
    End Sub

    <Fact>
    Public Sub CifrarThenDecifrarGivesTheTextBack()
        Using form As New CriptografiaAssimetrica_RSA_VBNET.Form1
            form.Show()
            form.Controls("txtTexto").Text = "Texto secreto"
            CType(form.Controls("btnCifrar"), Button).PerformClick()
            ' The ciphertext box must be filled and differ from the plaintext, so an unchanged
            ' copy fails.
            Assert.NotEqual("", form.Controls("txtTextoCifrado").Text)
            Assert.NotEqual("Texto secreto", form.Controls("txtTextoCifrado").Text)
            ' Decryption runs on the same form after encryption, so the round trip must restore
            ' the exact original string.
            CType(form.Controls("bnDecifrar"), Button).PerformClick()
            Assert.Equal("Texto secreto", form.Controls("txtTextoDecifrado").Text)
        End Using
    End Sub

End Class
