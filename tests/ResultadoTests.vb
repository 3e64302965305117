Imports System.Xml

Public Class ResultadoTests

    <Fact>
    Public Sub GenerarTabuladoMuestraElItemCompletoIndentado()
        ' Every field the form offers is filled, so the order of all elements in a full item can
        ' be checked in one pass.
        Using f = Abre()
            f.tbtitle.Text = "Título"
            f.tblink.Text = "http://127.0.0.1/video"
            ' A line break in the description becomes an escaped br tag in the raw text. In the
            ' parsed media:description and itunes:summary the same break reads back as a literal
            ' br.
            f.tbdescription.Text = "Primera línea" & Environment.NewLine & "segunda"
            f.tbauthor.Text = "ana@us.es"
            f.tbauthor2.Text = "Ana"
            f.tbcomments.Text = "http://127.0.0.1/comentarios"
            f.tbguid.Text = "http://127.0.0.1/video"
            f.cbIsPermalink.Checked = True
            f.CbPubdate.Checked = True
            f.dtppubdate.Value = New Date(2026, 12, 15)
            f.dtppubtime.Value = New Date(2026, 12, 15, 9, 5, 3)
            f.tbsourcetitle.Text = "Canal"
            f.tbsourceurl.Text = "http://127.0.0.1/canal"
            f.tbenclosure.Text = "http://127.0.0.1/clip.mp4"
            f.tbenclosurelength.Text = "1000"
            ' The enclosure type combo has no items until a test fills it, so one item is added to
            ' make index 0 selectable.
            f.cbenclosuretype.Items.Add("video/mp4")
            f.cbenclosuretype.SelectedIndex = 0
            f.cbdirectriz.SelectedIndex = 0
            ' Choosing both a directive and a UNESCO subject produces the two category elements
            ' expected below.
            f.cbunesco.SelectedIndex = 1
            f.RbVoD.Checked = True
            f.dtpgpublishdateFecha.Value = New Date(2026, 12, 15)
            f.cbLocationIncluir.Checked = True
            f.TbCalle.Text = "Calle Mayor 1"
            f.TbLocalidad.Text = "Sevilla"
            f.TbProvincia.Text = "Sevilla"
            f.TbCodigoPostal.Text = "41001"
            f.TbPais.Text = "España"
            f.Tbgimagelink00.Text = "http://127.0.0.1/a.png"
            f.Tbgimagelink01.Text = "http://127.0.0.1/b.png"
            f.tbmediatitle.Text = "Título"
            f.tbmediadescription.Text = "Descripción" & Environment.NewLine & "dos"
            f.cbmediadirectriz.SelectedIndex = 0
            f.cbmediaunesco.SelectedIndex = 1
            f.tbmediakeywords.Text = "uno, dos"
            f.tbmediathumbnailurl.Text = "http://127.0.0.1/a.png"
            f.tbmediathumbnailheight.Text = "30"
            f.tbmediathumbnailwidth.Text = "40"
            f.tbmediacopyright.Text = "Universidad"
            f.tbmediacopyrighturl.Text = "http://127.0.0.1/licencia"
            f.tbmediacredit1.Text = "Ana"
            f.tbmediacredit1rol.Text = "author"
            f.tbmediacredit2.Text = "Luis"
            f.tbmediacredit2rol.Text = "editor"
            f.tbmediacredit3.Text = "Eva"
            f.tbmediacredit3rol.Text = "producer"
            f.tbmediacontenturl.Text = "http://127.0.0.1/clip.mp4"
            f.tbmediacontentfilesize.Text = "1000"
            f.cbmediacontenttype.Text = "video/mp4"
            f.cbmediacontentmedium.SelectedItem = "video"
            f.cbmediacontentexpression.SelectedItem = "full"
            f.tbmediacontentbitrate.Text = "128"
            f.tbmediacontentframerate.Text = "25"
            f.tbmediacontentsamplingrate.Text = "44.1"
            f.tbmediacontentchannels.Text = "2"
            ' The duration is given in seconds: 3725 is 1 h (3600) plus 2 min (120) plus 5 s.
            f.tbmediacontentduration.Text = "3725"
            f.tbmediacontentheight.Text = "576"
            f.tbmediacontentwidth.Text = "720"
            f.tbmediacontentlang.Text = "es"
            f.tbitunesauthor.Text = "Ana"
            f.tbitunessubtitle.Text = "Subtítulo"
            f.tbitunessummary.Text = "Resumen" & Environment.NewLine & "dos"
            f.tbitunesduration.Text = "01:02:05"
            f.tbituneskeywords.Text = "uno, dos"
            f.tbgeorsspoint.Text = "37.38 -5.99"

            Pulsa(f.btgenerar)

            Dim texto = Resultado.tbresultado.Text
            ' The text is indented: the item starts on its own line with two spaces and its first
            ' child with four. Carriage returns are removed first, so the check holds whether
            ' lines end in CrLf or Lf.
            Assert.Contains(">" & ControlChars.Lf & "  <item>" & ControlChars.Lf & "    <title>Título</title>", texto.Replace(ControlChars.Cr, ""))
            Assert.Contains("<description>Primera línea&lt;br&gt;segunda</description>", texto)
            Dim item As XmlNode = ItemDe(texto)
            ' The item's 32 children must appear in exactly this order: RSS core elements, then
            ' g:, media:, itunes: and georss:. Each filled field gives one element, and the two
            ' image links, two categories, two media categories and three credits each give one
            ' element apiece.
            Assert.Equal({"title", "link", "description", "author", "comments", "guid", "pubDate", "source", "enclosure", "category", "category",
                          "g:publish_date", "g:location", "g:image_link", "g:image_link", "media:title", "media:description", "media:category",
                          "media:category", "media:keywords", "media:thumbnail", "media:copyright", "media:credit", "media:credit", "media:credit",
                          "media:content", "itunes:author", "itunes:subtitle", "itunes:summary", "itunes:duration", "itunes:keywords", "georss:point"},
                         item.ChildNodes.Cast(Of XmlNode).Select(Function(n) n.Name).ToArray)
            ' The author element joins the e-mail box and the name box, with the name in
            ' parentheses.
            Assert.Equal("ana@us.es (Ana)", item("author").InnerText)
            Assert.Equal("true", item("guid").Attributes("isPermaLink").Value)
            Assert.Equal("Tue, 15 Dec 2026 09:05:03 +0100", item("pubDate").InnerText)
            Assert.Equal("2026-12-15", item("g:publish_date").InnerText)
            ' The location joins the five address fields with a comma and a space.
            Assert.Equal("Calle Mayor 1, Sevilla, Sevilla, 41001, España", item("g:location").InnerText)
            Assert.Equal("Descripción<br>dos", item("media:description").InnerText)
            Assert.Equal("Resumen<br>dos", item("itunes:summary").InnerText)
            Assert.Equal("video/mp4", item("media:content").Attributes("type").Value)
            ' A complete item produces no warnings.
            Assert.Equal("", Resultado.tbwarnings.Text)

            'Se vuelve a generar con todo el resultado seleccionado, como para copiarlo
            Resultado.tbresultado.Focus()
            Resultado.tbresultado.SelectAll()
            ' The one-line output must replace the whole selected result. It must not be inserted
            ' at the selection or added after it, so the text starts directly with the item.
            Pulsa(f.btgenerarlinea)

            Assert.StartsWith("<item><title>Título</title>", Resultado.tbresultado.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EnDirectoEscribeElIntervaloConHorasDe24()
        Using f = Abre()
            RellenaMinimo(f)
            f.RbLive.Checked = True
            f.dtpgstartFecha.Value = New Date(2026, 12, 15)
            f.dtpgstartHora.Value = New Date(2026, 12, 15, 14, 30, 0)
            f.dtpgendFecha.Value = New Date(2026, 12, 15)
            f.dtpgendHora.Value = New Date(2026, 12, 15, 16, 0, 0)

            Pulsa(f.btgenerar)

            Dim item = ItemDe(Resultado.tbresultado.Text)
            Assert.Null(item("g:publish_date"))
            Assert.Equal("2026-12-15T14:30:00", item("g:event_date_range")("g:start").InnerText)
            Assert.Equal("2026-12-15T16:00:00", item("g:event_date_range")("g:end").InnerText)
        End Using
    End Sub

    <Fact>
    Public Sub GenerarEnUnaLineaEmpiezaPorElItem()
        Using f = Abre()
            RellenaMinimo(f)
            f.tbdescription.Text = "Linea uno" & Environment.NewLine & "Linea dos"

            Pulsa(f.btgenerarlinea)

            Dim texto = Resultado.tbresultado.Text
            ' The one-line output starts with the item itself, with no rss wrapper. It contains no
            ' line feed at all, while the line break typed in the description still becomes an
            ' escaped br.
            Assert.StartsWith("<item><title>Título</title><link>http://127.0.0.1/video</link>", texto)
            Assert.Contains("<description>Linea uno&lt;br&gt;Linea dos</description>", texto)
            Assert.DoesNotContain(vbLf, texto)
        End Using
    End Sub

    <Fact>
    Public Sub SinUnDatoObligatorioAvisaYNoGenera()
        ' Each case takes a minimal valid form and breaks one required datum. The key is the
        ' message fragment that one message box must contain.
        Dim casos As New Dictionary(Of String, Action(Of Form1)) From {
            {"el elemento <title> es obligatorio", Sub(f) f.tbtitle.Text = ""},
            {"el elemento <link> es obligatorio", Sub(f) f.tblink.Text = ""},
            {"al menos una categoría debe estar seleccionada", Sub(f) f.cbdirectriz.SelectedIndex = -1},
            {"<g:publish_date> o <g:event_date_range> debe estar seleccionado", Sub(f) f.RbVoD.Checked = False}}
        For Each caso In casos
            Using f = Abre()
                RellenaMinimo(f)
                caso.Value.Invoke(f)
                ' The result box is seeded with a marker, so the test can show that a rejected
                ' generation leaves the previous output in place.
                Resultado.mostrarxml("anterior")

                Dim mensajes = PulsaConDialogos(f.btgenerar)

                Assert.Contains(caso.Key, Assert.Single(mensajes))
                Assert.Equal("anterior", Resultado.tbresultado.Text)
            End Using
        Next
    End Sub

    <Fact>
    Public Sub UnElementoIncompletoSeOmiteConSuAviso()
        ' Each case fills only part of an element. The element must be left out of the item, and
        ' the warnings must start with its tag.
        Dim casos As New Dictionary(Of String, Action(Of Form1)) From {
            {"g:location", Sub(f)
                               f.cbLocationIncluir.Checked = True
                               ' Only the street is filled, and the other four address boxes stay
                               ' empty.
                               f.TbCalle.Text = "Calle Mayor 1"
                           End Sub},
            {"media:thumbnail", Sub(f) f.tbmediathumbnailurl.Text = "http://127.0.0.1/a.png"},
            {"media:copyright", Sub(f) f.tbmediacopyright.Text = "Universidad"},
            {"media:credit", Sub(f) f.tbmediacredit1.Text = "Ana"}}
        For Each caso In casos
            Using f = Abre()
                RellenaMinimo(f)
                caso.Value.Invoke(f)

                Pulsa(f.btgenerar)

                ' Indexing the item by name returns Nothing when that child is absent.
                Assert.Null(ItemDe(Resultado.tbresultado.Text)(caso.Key))
                Assert.StartsWith("<" & caso.Key & ">", Resultado.tbwarnings.Text)
            End Using
        Next
    End Sub

    ''' <summary>
    ''' Parses the result text and returns the item under rss. LoadXml throws on malformed text, so
    ''' any test using this fails if the output is not well-formed XML. SelectSingleNode returns
    ''' Nothing when no item exists.
    ''' </summary>
    Private Function ItemDe(ByVal texto As String) As XmlNode
        Dim documento As New XmlDocument
        documento.LoadXml(texto)
        Return documento.SelectSingleNode("/rss/item")
    End Function

End Class
