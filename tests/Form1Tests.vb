Imports System.Xml

Public Class Form1Tests

    <Fact>
    Public Sub ObtenerDeUrlRellenaElTituloDelCanal()
        ' The feed is served by the local test server, so the fetch path of the button runs
        ' without leaving the machine. The channel title in that feed is what the source title box
        ' must end up holding.
        Dim rss = Text.Encoding.UTF8.GetBytes("<rss version=""2.0""><channel><title>Canal de prueba</title><link>http://127.0.0.1/canal</link></channel></rss>")
        Using servidor As New Servidor(New Dictionary(Of String, Byte()) From {{"rss.xml", rss}}), f = Abre()
            f.tbsourceurl.Text = servidor.Raiz & "rss.xml"
            Pulsa(f.btsourceobtenerdeurl)
            Assert.Equal("Canal de prueba", f.tbsourcetitle.Text)
            ' The URL box keeps the text that was typed, so reading the feed does not rewrite its
            ' own input.
            Assert.Equal(servidor.Raiz & "rss.xml", f.tbsourceurl.Text)

            ' A port just found free has no listener behind it, so this fetch fails. The test
            ' expects exactly one message box, and the title from the first fetch must stay as it
            ' was.
            f.tbsourceurl.Text = "http://127.0.0.1:" & PuertoLibre() & "/rss.xml"
            Assert.StartsWith("No se puede leer el fichero", Assert.Single(PulsaConDialogos(f.btsourceobtenerdeurl)))
            Assert.Equal("Canal de prueba", f.tbsourcetitle.Text)
        End Using
    End Sub

    <Fact>
    Public Sub CadaMedioDelGrupoGuardaSusDatos()
        Using f = Abre()
            RellenaMinimo(f)
            f.cbmediacontenttype.Text = "video/mp4"
            f.tbmediacontenturl.Text = "http://127.0.0.1/a.mp4"
            ' Generating once before grouping is turned on checks that a single media:content
            ' takes its type from the combo box.
            Pulsa(f.btgenerarlinea)
            Assert.Contains("type=""video/mp4""", Resultado.tbresultado.Text)

            ' With grouping on, pressing a slot button stores the current media fields in the slot
            ' that was active and loads the pressed slot. Slot 2 shows an empty type, so a new
            ' slot starts blank. The medium chosen next is stored in slot 1 when slot 2 is
            ' pressed.
            f.cbmediagroupUsar.Checked = True
            Pulsa(f.btmediagroup1)
            f.cbmediacontentmedium.SelectedItem = "video"
            Pulsa(f.btmediagroup2)
            Assert.Equal("", f.cbmediacontenttype.Text)
            f.tbmediacontenturl.Text = "http://127.0.0.1/b.mp3"
            f.cbmediacontenttype.Text = "audio/mpeg"
            Pulsa(f.btmediagroup3)
            ' Pressing slot 1 here stores slot 3 with an empty URL. The final XML has only two
            ' contents, so a slot without a URL is not written.
            f.tbmediacontenturl.Text = ""
            f.cbmediacontenttype.Text = "audio/ogg"
            Pulsa(f.btmediagroup1)
            Assert.Equal("http://127.0.0.1/a.mp4", f.tbmediacontenturl.Text)
            Assert.Equal("video/mp4", f.cbmediacontenttype.Text)
            Pulsa(f.btmediagroup2)
            Assert.Equal("http://127.0.0.1/b.mp3", f.tbmediacontenturl.Text)
            Assert.Equal("audio/mpeg", f.cbmediacontenttype.Text)

            Pulsa(f.btgenerar)

            Dim documento As New XmlDocument
            documento.LoadXml(Resultado.tbresultado.Text)
            ' The generated text must parse as XML and hold exactly one media:group. Its children
            ' are slot 1 and then slot 2, in that order.
            Dim grupo = Assert.Single(documento.GetElementsByTagName("media:group").Cast(Of XmlElement))
            Dim contenidos = grupo.ChildNodes.Cast(Of XmlElement).ToArray
            Assert.Equal({"http://127.0.0.1/a.mp4", "http://127.0.0.1/b.mp3"}, contenidos.Select(Function(c) c.GetAttribute("url")).ToArray)
            Assert.Equal({"video/mp4", "audio/mpeg"}, contenidos.Select(Function(c) c.GetAttribute("type")).ToArray)
            Assert.Equal("video", contenidos(0).GetAttribute("medium"))
            Assert.Equal("false", contenidos(0).GetAttribute("isDefault"))
        End Using
    End Sub

    <Fact>
    Public Sub ProbarImagenesAvisaUnaVezDeCadaFallo()
        Using servidor As New Servidor(New Dictionary(Of String, Byte()) From {{"a.png", Png(4, 3)}, {"pagina.html", Text.Encoding.UTF8.GetBytes("<html></html>")}}), f = Abre()
            f.Tbgimagelink00.Text = servidor.Raiz & "a.png"
            f.Tbgimagelink05.Text = servidor.Raiz & "pagina.html"
            f.Tbgimagelink09.Text = servidor.Raiz & "no.png"

            ' Three image boxes are filled: one valid PNG, one HTML page and one path that answers
            ' 404. All the failures must arrive together in one message box.
            Dim mensaje = Assert.Single(PulsaConDialogos(f.btgimagelinkprobar))

            Assert.Equal(4, f.PBgimagelink00.Image.Width)
            Assert.Null(f.PBgimagelink09.Image)
            ' The failing URL must appear only once in that message, so each failure is reported a
            ' single time.
            Assert.Single(Text.RegularExpressions.Regex.Matches(mensaje, Text.RegularExpressions.Regex.Escape(f.Tbgimagelink09.Text)))
            Assert.Contains("404", mensaje)
            Assert.Contains(f.Tbgimagelink05.Text & " no devolvió una imagen válida", mensaje)
        End Using
    End Sub

End Class
