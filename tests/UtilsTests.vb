Imports System.Xml

Public Class UtilsTests

    <Fact>
    Public Sub ElAutorSoloSeEscribeConUnCorreoValido()
        Using f = Abre()
            RellenaMinimo(f)
            f.tbauthor.Text = "ana@us.es"
            f.tbauthor2.Text = "Ana"
            Pulsa(f.btgenerarlinea)
            ' A valid e-mail writes the author element as the address followed by the name in
            ' parentheses.
            Assert.Contains("<author>ana@us.es (Ana)</author>", Resultado.tbresultado.Text)

            f.tbauthor.Text = "ana"
            Pulsa(f.btgenerar)
            Assert.DoesNotContain("<author>", Resultado.tbresultado.Text)
            ' An e-mail without @ drops the author element. The warning starts with the box name
            ' and quotes the rejected text.
            Assert.StartsWith("<tbauthor> : La dirección de correo ""ana"" no tiene un formato válido", Resultado.tbwarnings.Text)

            f.tbauthor.Text = "e-mail"
            Pulsa(f.btgenerar)
            Assert.DoesNotContain("<author>", Resultado.tbresultado.Text)
            ' The text e-mail itself drops the author element with no warning at all.
            Assert.Equal("", Resultado.tbwarnings.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ValidaEmailSoloAceptaDireccionesCompletas()
        Assert.True(utils.ValidaEmail("ana.perez@us.es"))
        Assert.True(utils.ValidaEmail("a_b-c@mail.uni.example.org"))
        ' A valid address needs a local part, @ and a dotted domain, with no spaces. Hyphens,
        ' underscores, dots and subdomains are accepted, and the empty string is rejected.
        For Each texto In {"ana", "ana@", "@us.es", "ana@us", "ana perez@us.es", ""}
            Assert.False(utils.ValidaEmail(texto), texto)
        Next
    End Sub

    <Fact>
    Public Sub EnclosureProbarLlenaLosTiposMIMEYAbreElReproductor()
        Using servidor As New Servidor(New Dictionary(Of String, Byte()) From {{"clip.MP4", {1, 2, 3}}}), f = Abre()
            f.tbenclosure.Text = servidor.Raiz & "clip.MP4"

            Pulsa(f.btenclosureprobar)

            ' The extension is upper case, yet it still maps to both MP4 MIME types, with video
            ' first and selected.
            Assert.Equal({"video/mp4", "audio/mp4"}, f.cbenclosuretype.Items.Cast(Of String).ToArray)
            Assert.Equal("video/mp4", f.cbenclosuretype.SelectedItem)
            Assert.Equal("Prueba de <enclosure>", Reproductor.Text)
            Assert.Equal(f.tbenclosure.Text, Reproductor.AxWindowsMediaPlayer1.URL)
        End Using
    End Sub

    <Fact>
    Public Sub UnaExtensionDesconocidaDejaElEnclosureSinTipo()
        Using f = Abre()
            RellenaMinimo(f)
            f.tbenclosure.Text = "http://127.0.0.1:" & PuertoLibre() & "/clip.xyz"
            f.tbenclosurelength.Text = "1000"

            Pulsa(f.btenclosureprobar)
            ' An unknown extension leaves the combo with one empty item. Generating then omits the
            ' enclosure and starts the warnings with its tag.
            Assert.Equal({""}, f.cbenclosuretype.Items.Cast(Of String).ToArray)

            Pulsa(f.btgenerar)
            Assert.DoesNotContain("<enclosure", Resultado.tbresultado.Text)
            Assert.StartsWith("<enclosure>", Resultado.tbwarnings.Text)
        End Using
    End Sub

End Class
