Imports System.IO

Public Class TrabajosTests

    <Fact>
    Public Sub XmlLocalRellenaLaFuenteDesdeUnFichero()
        ' A random subfolder of the temp path keeps these files apart from other runs. The Finally
        ' block deletes it with its contents even when an assertion fails.
        Dim carpeta = Directory.CreateDirectory(Path.Combine(Path.GetTempPath, Path.GetRandomFileName)).FullName
        Dim rss = Path.Combine(carpeta, "canal.xml"), otro = Path.Combine(carpeta, "otro.xml")
        File.WriteAllText(rss, "<rss version=""2.0""><channel><title>Canal local</title><link>http://127.0.0.1/canal</link></channel></rss>")
        ' This file is not a feed, which drives the read-error branch.
        File.WriteAllText(otro, "no es RSS")
        Try
            Using f = Abre()
                ' Setting FileName first makes the open dialog come up with the file already
                ' chosen. AceptaFichero then accepts it once the dialog has finished listing the
                ' folder, so no user input is needed.
                f.ofdSource.FileName = rss
                Assert.Empty(PulsaConDialogos(f.btSource, Sub(dialogo) AceptaFichero(f.ofdSource, dialogo)))
                Assert.Equal("Canal local", f.tbsourcetitle.Text)
                ' Both the title and the URL are read from the channel element of the local file.
                Assert.Equal("http://127.0.0.1/canal", f.tbsourceurl.Text)

                f.ofdSource.FileName = otro
                ' The file that is not RSS must raise exactly one message box, and that message
                ' must begin with the read-error text.
                Assert.StartsWith("No se puede leer el fichero", Assert.Single(PulsaConDialogos(f.btSource, Sub(dialogo) AceptaFichero(f.ofdSource, dialogo))))
            End Using
        Finally
            Directory.Delete(carpeta, True)
        End Try
    End Sub

    <Fact>
    Public Sub CalcularMiniaturaTomaElTamanoDeLaImagen()
        Using servidor As New Servidor(New Dictionary(Of String, Byte()) From {{"mini.png", Png(40, 30)}, {"pagina.html", Text.Encoding.UTF8.GetBytes("<html></html>")}}), f = Abre()
            ' Text that is not a URL must leave the picture box empty and raise no message box,
            ' because Pulsa asserts that no box appears.
            f.tbmediathumbnailurl.Text = "url"
            Pulsa(f.btCalcularmediathumbnail)
            Assert.Null(f.PBmediathumbnail.Image)

            f.tbmediathumbnailurl.Text = servidor.Raiz & "mini.png"
            Pulsa(f.btCalcularmediathumbnail)
            ' Height and width are read from the served 40 by 30 PNG and written into the boxes as
            ' text.
            Assert.Equal("30", f.tbmediathumbnailheight.Text)
            Assert.Equal("40", f.tbmediathumbnailwidth.Text)
            Assert.Equal(40, f.PBmediathumbnail.Image.Width)

            f.tbmediathumbnailurl.Text = servidor.Raiz & "no.png"
            ' A missing path answers 404, and that code must appear in the single message box.
            Assert.Contains("404", Assert.Single(PulsaConDialogos(f.btCalcularmediathumbnail)))

            f.tbmediathumbnailurl.Text = servidor.Raiz & "pagina.html"
            ' An HTML page must give the invalid-image message.
            Assert.Contains("no devolvió una imagen válida", Assert.Single(PulsaConDialogos(f.btCalcularmediathumbnail)))
            ' The height from the last good image stays, so a failure does not clear the fields.
            Assert.Equal("30", f.tbmediathumbnailheight.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DuracionItunesEnHorasMinutosYSegundos()
        Using f = Abre()
            f.tbmediacontentduration.Text = "3725"
            Pulsa(f.btitunesduration)
            ' 3725 s gives 1 h, 2 min and 5 s, written as 01:02:05.
            Assert.Equal("01:02:05", f.tbitunesduration.Text)

            f.cbmediagroupUsar.Checked = True
            f.tbmediacontentduration.Text = "60"
            Pulsa(f.btmediagroup2)
            f.tbmediacontentduration.Text = "7200"
            Pulsa(f.btitunesduration)
            ' With grouping on, the iTunes duration follows the 60 s stored in slot 1 when slot 2
            ' was pressed, not the 7200 now in the field. The result is 00:01:00 rather than
            ' 02:00:00.
            Assert.Equal("00:01:00", f.tbitunesduration.Text)

            f.cbmediagroupUsar.Checked = False
            f.tbmediacontentduration.Text = "abc"
            Assert.Contains("No se detecta un tiempo válido", Assert.Single(PulsaConDialogos(f.btitunesduration)))
            ' Text that is not a number raises one message box and leaves the earlier duration
            ' unchanged.
            Assert.Equal("00:01:00", f.tbitunesduration.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LosBotonesCopiarLlevanCadaDatoASuCampo()
        Using f = Abre()
            f.tbtitle.Text = "Título"
            f.tblink.Text = "http://127.0.0.1/video"
            f.tbdescription.Text = "Descripción"
            f.tbauthor2.Text = "Ana"
            f.Tbgimagelink00.Text = "http://127.0.0.1/a.png"
            f.tbmediakeywords.Text = "uno, dos"
            ' Directive index 1 and UNESCO index 2 are the selections the category copy button
            ' must carry over to the media combos, matched by item text below.
            f.cbdirectriz.SelectedIndex = 1
            f.cbunesco.SelectedIndex = 2

            ' Each button copies one source field into its target. The guid, media content URL and
            ' enclosure take the link. The thumbnail takes the first image link. The iTunes author
            ' takes the name box, not the e-mail box. The summary takes the description.
            For Each boton In {f.btguid, f.btCopiarmediatitle, f.btCopiarmediadescription, f.btCopiarmediathumbnail, f.btCopiarmediacontenturl,
                               f.btCopiarmediacategory, f.btitunesauthor, f.btitunessummary, f.btituneskeyword, f.btenclosurecopiar}
                Pulsa(boton)
            Next

            Assert.Equal("http://127.0.0.1/video", f.tbguid.Text)
            Assert.Equal("Título", f.tbmediatitle.Text)
            Assert.Equal("Descripción", f.tbmediadescription.Text)
            Assert.Equal("http://127.0.0.1/a.png", f.tbmediathumbnailurl.Text)
            Assert.Equal("http://127.0.0.1/video", f.tbmediacontenturl.Text)
            Assert.Equal("Ciencias Experimentales", f.cbmediadirectriz.SelectedItem)
            Assert.Equal("Astronomía y Astrofísica", f.cbmediaunesco.SelectedItem)
            Assert.Equal("Ana", f.tbitunesauthor.Text)
            Assert.Equal("Descripción", f.tbitunessummary.Text)
            Assert.Equal("uno, dos", f.tbituneskeywords.Text)
            Assert.Equal("http://127.0.0.1/video", f.tbenclosure.Text)
        End Using
    End Sub

    <Fact>
    Public Sub LasOpcionesActivanSusCampos()
        Using f = Abre()
            ' Each option enables only its own fields. VoD enables the publish date and disables
            ' the four live pickers, and Live does the reverse. The pubDate check toggles both
            ' pickers, the location check toggles the five address boxes, and grouping toggles the
            ' six slot buttons.
            Dim directo = {f.dtpgstartFecha, f.dtpgstartHora, f.dtpgendFecha, f.dtpgendHora}
            f.RbVoD.Checked = True
            Assert.True(f.dtpgpublishdateFecha.Enabled)
            Assert.All(directo, Sub(d) Assert.False(d.Enabled))
            f.RbLive.Checked = True
            Assert.False(f.dtpgpublishdateFecha.Enabled)
            Assert.All(directo, Sub(d) Assert.True(d.Enabled))

            f.CbPubdate.Checked = True
            Assert.True(f.dtppubdate.Enabled And f.dtppubtime.Enabled)
            f.CbPubdate.Checked = False
            Assert.False(f.dtppubdate.Enabled Or f.dtppubtime.Enabled)

            Dim direccion = {f.TbCalle, f.TbLocalidad, f.TbProvincia, f.TbCodigoPostal, f.TbPais}
            f.cbLocationIncluir.Checked = True
            Assert.All(direccion, Sub(t) Assert.True(t.Enabled))
            f.cbLocationIncluir.Checked = False
            Assert.All(direccion, Sub(t) Assert.False(t.Enabled))

            Dim medios = {f.btmediagroup1, f.btmediagroup2, f.btmediagroup3, f.btmediagroup4, f.btmediagroup5, f.btmediagroup6}
            f.cbmediagroupUsar.Checked = True
            Assert.All(medios, Sub(b) Assert.True(b.Enabled))
            f.cbmediagroupUsar.Checked = False
            Assert.All(medios, Sub(b) Assert.False(b.Enabled))
        End Using
    End Sub

End Class
