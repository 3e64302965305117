' Builds a single-item RSS 2.0 document from the form's controls, with extension elements in the
' g, media, itunes and georss namespaces. GeneraXML reads each control in a fixed order and
' creates the matching element, so the output follows the order of the code. A missing title,
' link, category or date mode aborts with a message box and returns Nothing. An incomplete
' optional element is left out and reported through utils.addWarning. GeneraFecha formats the
' pubDate value, and the btguid handler copies the link into the guid box.
Imports System.Xml

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the finished document, or Nothing when a mandatory check fails; callers must test
    ''' for Nothing before using the result. Warnings recorded before an abort stay recorded even
    ''' though no document is produced.
    ''' </summary>
    Private Function GeneraXML() As XmlDocument

        ' Elements are created from this document but stay detached until the end, so an early
        ' Return Nothing leaves nothing half attached.
        Dim xmldoc As New XmlDocument

        Dim xmlitem As XmlElement
        Dim xmlTitle, xmlLink As XmlElement
        Dim xmlAuthor, xmlComments, xmlCategory, xmlUnesco, xmlPubDate As XmlElement
        Dim xmlEnclosure As XmlElement
        Dim xmlguid As XmlElement
        Dim xmlgpublishdate As XmlElement
        Dim xmleventdaterange, xmlgstart, xmlgend As XmlElement
        Dim xmlglocation As XmlElement

        Dim xmlgimagelink(0 To 10) As XmlElement

        Dim xmlmediatitle As XmlElement
        Dim xmlmediadescription, xmlmediacategory, xmlmediaunesco, xmlmediathumbnail As XmlElement
        Dim xmlmediacredit1, xmlmediacredit2, xmlmediacredit3 As XmlElement
        Dim xmlmediacopyright As XmlElement
        Dim xmlmediacontent, xmlmediakeywords As XmlElement

        Dim xmlitunesauthor, xmlitunessubtitle, xmlitunessummary As XmlElement
        Dim xmlitunesduration, xmlituneskeywords As XmlElement

        Dim xmlgeorss As XmlElement

        'creado rss item
        Dim nodeRss As XmlElement = xmldoc.CreateElement("rss")
        nodeRss.SetAttribute("version", "2.0")
        ' These namespace URIs must match, character for character, the ones passed to
        ' CreateElement further down. If they match, the prefixed child elements reuse these
        ' declarations when the document is written, instead of each one declaring its namespace
        ' again.
        nodeRss.SetAttribute("xmlns:g", "http://base.google.com/ns/1.0")
        nodeRss.SetAttribute("xmlns:media", "http://search.yahoo.com/mrss/")
        nodeRss.SetAttribute("xmlns:itunes", "http://www.itunes.com/dtds/podcast-1.0.dtd")
        nodeRss.SetAttribute("xmlns:georss", "http://www.georss.org/georss")

        'creado nodes item
        xmlitem = xmldoc.CreateElement("item")


        'variables generales RSS

        If tbtitle.Text <> "" Then
            xmlTitle = xmldoc.CreateElement("title")
            xmlTitle.InnerText = tbtitle.Text
            xmlitem.AppendChild(xmlTitle)
        Else
            ' Returning at the first missing mandatory field means only one error is shown per
            ' attempt; the later checks are not reached.
            MsgBox("Error, el elemento <title> es obligatorio", MsgBoxStyle.Critical, "Error de comprobación de elementos")
            Return Nothing
        End If

        If tblink.Text <> "" Then
            xmlLink = xmldoc.CreateElement("link")
            xmlLink.InnerText = tblink.Text
            xmlitem.AppendChild(xmlLink)
        Else
            MsgBox("Error, el elemento <link> es obligatorio", MsgBoxStyle.Critical, "Error de comprobación de elementos")
            Return Nothing
        End If

        If tbdescription.Text <> "" Then
            Dim xmlDescription As XmlElement
            xmlDescription = xmldoc.CreateElement("description")
            ' InnerText is escaped when the document is saved, so the inserted "<br>" is stored as
            ' text (&lt;br&gt;), not as a child element. The line break of the system the program
            ' runs on is replaced (CR+LF on Windows, LF under Mono).
            xmlDescription.InnerText = tbdescription.Text.Replace(Environment.NewLine, "<br>")
            xmlitem.AppendChild(xmlDescription)
        End If

        ' The text "e-mail" is treated as the unfilled placeholder and skips the element silently.
        ' Any other text, including an empty box, goes through utils.ValidaEmail.
        If tbauthor.Text <> "e-mail" Then
            If utils.ValidaEmail(tbauthor.Text) = True Then
                xmlAuthor = xmldoc.CreateElement("author")
                xmlAuthor.InnerText = tbauthor.Text
                If tbauthor2.Text <> "" Then
                    ' Gives "address (name)" when a second author box is filled, otherwise only
                    ' the address.
                    xmlAuthor.InnerText &= " (" & tbauthor2.Text & ")"
                End If
                xmlitem.AppendChild(xmlAuthor)
            Else
                ' An invalid address does not stop generation: the author element is dropped and a
                ' warning is recorded.
                utils.addWarning("<tbauthor> : La dirección de correo """ & tbauthor.Text & """ no tiene un formato válido. No se ha incluido este elemento en la etiqueta")
            End If
        End If

        If tbcomments.Text <> "" Then
            xmlComments = xmldoc.CreateElement("comments")
            xmlComments.InnerText = tbcomments.Text
            xmlitem.AppendChild(xmlComments)
        End If

        If tbguid.Text <> "" Then
            xmlguid = xmldoc.CreateElement("guid")
            ' Boolean.ToString gives "True"/"False"; lowercasing yields the "true"/"false" form
            ' written to the attribute.
            xmlguid.SetAttribute("isPermaLink", cbIsPermalink.Checked.ToString.ToLower)
            xmlguid.InnerText = tbguid.Text
            xmlitem.AppendChild(xmlguid)
        End If

        If CbPubdate.Checked Then
            xmlPubDate = xmldoc.CreateElement("pubDate")

            ' The date comes from one picker and the time of day from another; GeneraFecha joins
            ' them into one string.
            xmlPubDate.InnerText = GeneraFecha(dtppubdate.Value, dtppubtime.Value)

            xmlitem.AppendChild(xmlPubDate)
        End If


        If tbsourcetitle.Text <> "" Then
            Dim xmlsource As XmlElement
            xmlsource = xmldoc.CreateElement("source")
            ' Only the title box decides whether source is written, so an empty URL box still
            ' produces url="".
            xmlsource.SetAttribute("url", tbsourceurl.Text)
            xmlsource.InnerText = tbsourcetitle.Text
            xmlitem.AppendChild(xmlsource)
        End If

        If tbenclosure.Text <> "" Then

            ' VB's And evaluates every operand, and all four must hold: a length and a type are
            ' present, and neither is the "length" or "MIME" placeholder. A combo with no
            ' selection returns Nothing, which compares equal to "" here, so it counts as empty.
            If tbenclosurelength.Text <> "" And cbenclosuretype.SelectedItem <> "" And tbenclosurelength.Text <> "length" And cbenclosuretype.SelectedItem <> "MIME" Then

                xmlEnclosure = xmldoc.CreateElement("enclosure")
                xmlEnclosure.SetAttribute("url", tbenclosure.Text)
                xmlEnclosure.SetAttribute("type", cbenclosuretype.SelectedItem)
                xmlEnclosure.SetAttribute("length", tbenclosurelength.Text)

                xmlitem.AppendChild(xmlEnclosure)
            Else
                utils.addWarning("<enclosure>: El elemento necesita que los atributos url, length y type tengan valor. No se ha incluido este elemento en la etiqueta")
            End If

        End If


        ' Tracks whether either category combo produced an element; at least one is mandatory.
        Dim anycategorychecked As Boolean = False

        ' Two category elements can be written, told apart by their domain attribute. Warnings for
        ' author or enclosure may already have been recorded when this check aborts.
        If cbdirectriz.SelectedItem <> "" Then
            xmlCategory = xmldoc.CreateElement("category")
            xmlCategory.SetAttribute("domain", "directriz")
            xmlCategory.InnerText = CStr(cbdirectriz.SelectedItem)
            xmlitem.AppendChild(xmlCategory)
            anycategorychecked = True
        End If
        If cbunesco.SelectedItem <> "" Then
            xmlUnesco = xmldoc.CreateElement("category")
            xmlUnesco.SetAttribute("domain", "campo unesco")
            xmlUnesco.InnerText = CStr(cbunesco.SelectedItem)
            xmlitem.AppendChild(xmlUnesco)
            anycategorychecked = True
        End If

        If anycategorychecked = False Then
            MsgBox("Error, al menos una categoría debe estar seleccionada", MsgBoxStyle.Critical, "Error de comprobación de elementos")
            Return Nothing
        End If


        ' The two radio buttons choose between a single publish date and a start/end range; the
        ' method aborts if neither is checked.
        If RbVoD.Checked = False And RbLive.Checked = False Then
            MsgBox("Uno de los dos elementos <g:publish_date> o <g:event_date_range> debe estar seleccionado y contener datos", MsgBoxStyle.Critical, "Error de comprobación de elementos")
            Return Nothing
        End If

        If RbVoD.Checked = True Then
            xmlgpublishdate = xmldoc.CreateElement("g:publish_date", "http://base.google.com/ns/1.0")
            ' Only the date part is used here; any time in the picker is ignored.
            xmlgpublishdate.InnerText = dtpgpublishdateFecha.Value.ToString("yyyy-MM-dd")

            xmlitem.AppendChild(xmlgpublishdate)
        End If

        If RbLive.Checked = True Then
            ' The g: elements are created with the Google Base namespace so they serialize with
            ' the prefix declared on rss.
            xmleventdaterange = xmldoc.CreateElement("g:event_date_range", "http://base.google.com/ns/1.0")

            xmlgstart = xmldoc.CreateElement("g:start", "http://base.google.com/ns/1.0")
            xmlgend = xmldoc.CreateElement("g:end", "http://base.google.com/ns/1.0")

            ' Gives yyyy-MM-ddTHH:mm:ss, with the date from one picker and the time from another
            ' and no time zone suffix.
            xmlgstart.InnerText = dtpgstartFecha.Value.ToString("yyyy-MM-dd") & "T" & dtpgstartHora.Value.ToString("HH:mm:ss")
            xmlgend.InnerText = dtpgendFecha.Value.ToString("yyyy-MM-dd") & "T" & dtpgendHora.Value.ToString("HH:mm:ss")


            xmleventdaterange.AppendChild(xmlgstart)
            xmleventdaterange.AppendChild(xmlgend)
            xmlitem.AppendChild(xmleventdaterange)
        End If

        If cbLocationIncluir.Checked = True Then
            ' All five address boxes must be filled or the element is skipped with a warning. The
            ' joined text runs street, locality, province, postal code, country, an order that
            ' differs from the order of this check.
            If TbCalle.Text <> "" And TbProvincia.Text <> "" And TbCodigoPostal.Text <> "" And TbLocalidad.Text <> "" And TbPais.Text <> "" Then

                xmlglocation = xmldoc.CreateElement("g:location", "http://base.google.com/ns/1.0")
                xmlglocation.InnerText = TbCalle.Text & ", " & TbLocalidad.Text & ", " & TbProvincia.Text & ", " & TbCodigoPostal.Text & ", " & TbPais.Text
                xmlitem.AppendChild(xmlglocation)
            Else
                utils.addWarning("<g:location>: Si se va a incluir el elemento, todos los datos son necesarios. No se ha incluido este elemento en la etiqueta")
            End If
        End If

        ' Each of the ten image-link boxes is handled on its own, and a filled box yields one
        ' g:image_link in box order. Blank boxes in between simply leave no element.
        If Tbgimagelink00.Text <> "" Then
            xmlgimagelink(0) = xmldoc.CreateElement("g:image_link", "http://base.google.com/ns/1.0")
            xmlgimagelink(0).InnerText = Tbgimagelink00.Text
            xmlitem.AppendChild(xmlgimagelink(0))
        End If

        If Tbgimagelink01.Text <> "" Then
            xmlgimagelink(1) = xmldoc.CreateElement("g:image_link", "http://base.google.com/ns/1.0")
            xmlgimagelink(1).InnerText = Tbgimagelink01.Text
            xmlitem.AppendChild(xmlgimagelink(1))
        End If


        If Tbgimagelink02.Text <> "" Then
            xmlgimagelink(2) = xmldoc.CreateElement("g:image_link", "http://base.google.com/ns/1.0")
            xmlgimagelink(2).InnerText = Tbgimagelink02.Text
            xmlitem.AppendChild(xmlgimagelink(2))
        End If


        If Tbgimagelink03.Text <> "" Then
            xmlgimagelink(3) = xmldoc.CreateElement("g:image_link", "http://base.google.com/ns/1.0")
            xmlgimagelink(3).InnerText = Tbgimagelink03.Text
            xmlitem.AppendChild(xmlgimagelink(3))
        End If

        If Tbgimagelink04.Text <> "" Then
            xmlgimagelink(4) = xmldoc.CreateElement("g:image_link", "http://base.google.com/ns/1.0")
            xmlgimagelink(4).InnerText = Tbgimagelink04.Text
            xmlitem.AppendChild(xmlgimagelink(4))
        End If

        If Tbgimagelink05.Text <> "" Then
            xmlgimagelink(5) = xmldoc.CreateElement("g:image_link", "http://base.google.com/ns/1.0")
            xmlgimagelink(5).InnerText = Tbgimagelink05.Text
            xmlitem.AppendChild(xmlgimagelink(5))
        End If

        If Tbgimagelink06.Text <> "" Then
            xmlgimagelink(6) = xmldoc.CreateElement("g:image_link", "http://base.google.com/ns/1.0")
            xmlgimagelink(6).InnerText = Tbgimagelink06.Text
            xmlitem.AppendChild(xmlgimagelink(6))
        End If

        If Tbgimagelink07.Text <> "" Then
            xmlgimagelink(7) = xmldoc.CreateElement("g:image_link", "http://base.google.com/ns/1.0")
            xmlgimagelink(7).InnerText = Tbgimagelink07.Text
            xmlitem.AppendChild(xmlgimagelink(7))
        End If

        If Tbgimagelink08.Text <> "" Then
            xmlgimagelink(8) = xmldoc.CreateElement("g:image_link", "http://base.google.com/ns/1.0")
            xmlgimagelink(8).InnerText = Tbgimagelink08.Text
            xmlitem.AppendChild(xmlgimagelink(8))
        End If

        If Tbgimagelink09.Text <> "" Then
            xmlgimagelink(9) = xmldoc.CreateElement("g:image_link", "http://base.google.com/ns/1.0")
            xmlgimagelink(9).InnerText = Tbgimagelink09.Text
            xmlitem.AppendChild(xmlgimagelink(9))
        End If


        If tbmediatitle.Text <> "" Then

            xmlmediatitle = xmldoc.CreateElement("media:title", "http://search.yahoo.com/mrss/")
            xmlmediatitle.InnerText = tbmediatitle.Text
            xmlitem.AppendChild(xmlmediatitle)
        End If

        If tbmediadescription.Text <> "" Then
            xmlmediadescription = xmldoc.CreateElement("media:description", "http://search.yahoo.com/mrss/")
            ' Same line-break conversion as the plain description above.
            xmlmediadescription.InnerText = tbmediadescription.Text.Replace(Environment.NewLine, "<br>")
            xmlitem.AppendChild(xmlmediadescription)
        End If


        ' Mirrors the two RSS categories with media:category, using a label attribute instead of
        ' domain; these are optional and not counted by the category check.
        If cbmediadirectriz.SelectedItem <> "" Then
            xmlmediacategory = xmldoc.CreateElement("media:category", "http://search.yahoo.com/mrss/")
            xmlmediacategory.SetAttribute("label", "directriz")
            xmlmediacategory.InnerText = CStr(cbmediadirectriz.SelectedItem)
            xmlitem.AppendChild(xmlmediacategory)

        End If
        If cbmediaunesco.SelectedItem <> "" Then
            xmlmediaunesco = xmldoc.CreateElement("media:category", "http://search.yahoo.com/mrss/")
            xmlmediaunesco.SetAttribute("label", "campo unesco")
            xmlmediaunesco.InnerText = CStr(cbmediaunesco.SelectedItem)
            xmlitem.AppendChild(xmlmediaunesco)

        End If


        If tbmediakeywords.Text <> "" Then
            xmlmediakeywords = xmldoc.CreateElement("media:keywords", "http://search.yahoo.com/mrss/")
            xmlmediakeywords.InnerText = tbmediakeywords.Text
            xmlitem.AppendChild(xmlmediakeywords)
        End If

        ' Only the placeholders "url", "height" and "width" count as unfilled, so an emptied box
        ' counts as filled and becomes an empty attribute. When all three fields leave their
        ' placeholders the thumbnail is written. When all three still show them nothing happens,
        ' and any mix records a warning.
        If tbmediathumbnailurl.Text <> "url" And tbmediathumbnailheight.Text <> "height" And tbmediathumbnailwidth.Text <> "width" Then


            xmlmediathumbnail = xmldoc.CreateElement("media:thumbnail", "http://search.yahoo.com/mrss/")
            xmlmediathumbnail.SetAttribute("url", tbmediathumbnailurl.Text)
            xmlmediathumbnail.SetAttribute("height", tbmediathumbnailheight.Text)
            xmlmediathumbnail.SetAttribute("width", tbmediathumbnailwidth.Text)
            xmlitem.AppendChild(xmlmediathumbnail)

        ElseIf tbmediathumbnailurl.Text = "url" And tbmediathumbnailheight.Text = "height" And tbmediathumbnailwidth.Text = "width" Then

        Else
            utils.addWarning("<media:thumbnail>: Faltan datos, o los que hay son incorrectos. No se ha incluido este elemento en la etiqueta")
        End If

        ' A field counts as blank when it is empty or still shows its placeholder. When both are
        ' blank the element is skipped silently, when only one is blank a warning is recorded, and
        ' when neither is blank the Else branch writes the element.
        If ((tbmediacopyright.Text = "" Or tbmediacopyright.Text = "copyright") Or (tbmediacopyrighturl.Text = "" Or tbmediacopyrighturl.Text = "url")) Then
            If ((tbmediacopyright.Text = "" Or tbmediacopyright.Text = "copyright") And (tbmediacopyrighturl.Text = "" Or tbmediacopyrighturl.Text = "url")) Then
            Else
                utils.addWarning("<media:copyright>: Ambos campos deben estar rellenos. No se incluirá este elemento en el código.")
            End If

        Else
            xmlmediacopyright = xmldoc.CreateElement("media:copyright", "http://search.yahoo.com/mrss/")
            xmlmediacopyright.SetAttribute("url", tbmediacopyrighturl.Text)
            xmlmediacopyright.InnerText = tbmediacopyright.Text
            xmlitem.AppendChild(xmlmediacopyright)
        End If

        ' A credit needs a role that is neither empty nor "rol" plus a non-empty name.
        If tbmediacredit1rol.Text <> "rol" And tbmediacredit1rol.Text <> "" And tbmediacredit1.Text <> "" Then
            xmlmediacredit1 = xmldoc.CreateElement("media:credit", "http://search.yahoo.com/mrss/")
            xmlmediacredit1.SetAttribute("role", tbmediacredit1rol.Text)
            xmlmediacredit1.InnerText = tbmediacredit1.Text
            xmlitem.AppendChild(xmlmediacredit1)
        ElseIf (Not (tbmediacredit1rol.Text = "rol") And Not (tbmediacredit1rol.Text = "")) Or Not (tbmediacredit1.Text = "") Then
            utils.addWarning("<media:credit>: Los datos son incorrectos. No se incluirá este elemento en el código.")
        End If

        If tbmediacredit2rol.Text <> "rol" And tbmediacredit2rol.Text <> "" And tbmediacredit2.Text <> "" Then
            xmlmediacredit2 = xmldoc.CreateElement("media:credit", "http://search.yahoo.com/mrss/")
            xmlmediacredit2.SetAttribute("role", tbmediacredit2rol.Text)
            xmlmediacredit2.InnerText = tbmediacredit2.Text
            xmlitem.AppendChild(xmlmediacredit2)
        ElseIf (Not (tbmediacredit2rol.Text = "rol") And Not (tbmediacredit2rol.Text = "")) Or Not (tbmediacredit2.Text = "") Then
            utils.addWarning("<media:credit>: Los datos son incorrectos. No se incluirá este elemento en el código.")
        End If

        If tbmediacredit3rol.Text <> "rol" And tbmediacredit3rol.Text <> "" And tbmediacredit3.Text <> "" Then
            xmlmediacredit3 = xmldoc.CreateElement("media:credit", "http://search.yahoo.com/mrss/")
            xmlmediacredit3.SetAttribute("role", tbmediacredit3rol.Text)
            xmlmediacredit3.InnerText = tbmediacredit3.Text
            xmlitem.AppendChild(xmlmediacredit3)
        ElseIf (Not (tbmediacredit3rol.Text = "rol") And Not (tbmediacredit3rol.Text = "")) Or Not (tbmediacredit3.Text = "") Then
            utils.addWarning("<media:credit>: Los datos son incorrectos. No se incluirá este elemento en el código")

        End If

        ' Without a media group, one media:content is written when a URL is present. Every
        ' attribute is set straight from its control with no check, so blank fields appear as
        ' empty attributes.
        If Not (cbmediagroupUsar.Checked) Then
            If tbmediacontenturl.Text <> "" Then

                xmlmediacontent = xmldoc.CreateElement("media:content", "http://search.yahoo.com/mrss/")
                xmlmediacontent.SetAttribute("url", tbmediacontenturl.Text)

                xmlmediacontent.SetAttribute("fileSize", tbmediacontentfilesize.Text)

                ' The type is read from the combo's Text, so a typed value is accepted; medium and
                ' expression use SelectedItem instead.
                xmlmediacontent.SetAttribute("type", cbmediacontenttype.Text)
                xmlmediacontent.SetAttribute("medium", cbmediacontentmedium.SelectedItem)

                xmlmediacontent.SetAttribute("isDefault", cbmediacontentisdefault.Checked.ToString.ToLower)
                xmlmediacontent.SetAttribute("expression", CStr(cbmediacontentexpression.SelectedItem))


                xmlmediacontent.SetAttribute("bitrate", tbmediacontentbitrate.Text)
                xmlmediacontent.SetAttribute("framerate", tbmediacontentframerate.Text)
                xmlmediacontent.SetAttribute("samplingrate", tbmediacontentsamplingrate.Text)
                xmlmediacontent.SetAttribute("channels", tbmediacontentchannels.Text)
                xmlmediacontent.SetAttribute("duration", tbmediacontentduration.Text)
                xmlmediacontent.SetAttribute("height", tbmediacontentheight.Text)
                xmlmediacontent.SetAttribute("width", tbmediacontentwidth.Text)
                xmlmediacontent.SetAttribute("lang", tbmediacontentlang.Text)

                xmlitem.AppendChild(xmlmediacontent)


            End If
        Else 'bloque de media group

            ' GuardaMedio runs with the currently selected entry before the loop reads
            ' mediagroupmedios, so whatever it does to the list takes effect first.
            GuardaMedio(mediagroupmedioseleccionado)

            ' Indexed by contador, one slot per entry of mediagroupmedios, so the loop relies on
            ' the list holding no more than seven entries.
            Dim xmlmediacontents(0 To 6) As XmlElement

            Dim contador As Integer = 0

            Dim elemento As mediagroupmedio

            Dim xmlmediagroups As XmlElement

            ' The group is built first and filled only with contents that end up with a URL.
            xmlmediagroups = xmldoc.CreateElement("media:group", "http://search.yahoo.com/mrss/")

            For Each elemento In mediagroupmedios

                xmlmediacontents(contador) = xmldoc.CreateElement("media:content", "http://search.yahoo.com/mrss/")

                ' Inside a group each attribute is written only when its value is non-empty,
                ' unlike the single-content branch above.
                If elemento.filesize <> "" Then

                    xmlmediacontents(contador).SetAttribute("fileSize", elemento.filesize)

                End If


                If elemento.type <> "" Then

                    xmlmediacontents(contador).SetAttribute("type", elemento.type)

                End If

                If elemento.medium <> "" Then

                    xmlmediacontents(contador).SetAttribute("medium", elemento.medium)

                End If


                If elemento.isDefault.ToString <> "" Then

                    ' Lowercased as with isPermaLink.
                    xmlmediacontents(contador).SetAttribute("isDefault", elemento.isDefault.ToString.ToLower)

                End If

                If elemento.expression <> "" Then

                    xmlmediacontents(contador).SetAttribute("expression", elemento.expression)

                End If


                If elemento.bitrate <> "" Then

                    xmlmediacontents(contador).SetAttribute("bitrate", elemento.bitrate)

                End If

                If elemento.framerate <> "" Then

                    xmlmediacontents(contador).SetAttribute("framerate", elemento.framerate)

                End If

                If elemento.samplingrate <> "" Then

                    xmlmediacontents(contador).SetAttribute("samplingrate", elemento.samplingrate)

                End If

                If elemento.channels <> "" Then

                    xmlmediacontents(contador).SetAttribute("channels", elemento.channels)

                End If

                If elemento.duration <> "" Then

                    xmlmediacontents(contador).SetAttribute("duration", elemento.duration)

                End If


                If elemento.height <> "" Then

                    xmlmediacontents(contador).SetAttribute("height", elemento.height)

                End If


                If elemento.width <> "" Then

                    xmlmediacontents(contador).SetAttribute("width", elemento.width)

                End If

                If elemento.lang <> "" Then

                    xmlmediacontents(contador).SetAttribute("lang", elemento.lang)

                End If

                ' The URL is checked last and decides membership: an entry without one is fully
                ' built but never appended, so it is dropped from the output.
                If elemento.url <> "" Then

                    xmlmediacontents(contador).SetAttribute("url", elemento.url)

                    xmlmediagroups.AppendChild(xmlmediacontents(contador))

                End If

                ' Incremented for every entry, kept or not, so each array slot matches the entry's
                ' position in the list.
                contador += 1

            Next

            ' An empty group is never written; this happens when no entry had a URL.
            If xmlmediagroups.HasChildNodes Then
                xmlitem.AppendChild(xmlmediagroups)
            End If

        End If 'bloque de media group



        If tbitunesauthor.Text <> "" Then
            xmlitunesauthor = xmldoc.CreateElement("itunes:author", "http://www.itunes.com/dtds/podcast-1.0.dtd")
            xmlitunesauthor.InnerText = tbitunesauthor.Text
            xmlitem.AppendChild(xmlitunesauthor)
        End If

        If tbitunessubtitle.Text <> "" Then
            xmlitunessubtitle = xmldoc.CreateElement("itunes:subtitle", "http://www.itunes.com/dtds/podcast-1.0.dtd")
            xmlitunessubtitle.InnerText = tbitunessubtitle.Text
            xmlitem.AppendChild(xmlitunessubtitle)
        End If

        If tbitunessummary.Text <> "" Then

            xmlitunessummary = xmldoc.CreateElement("itunes:summary", "http://www.itunes.com/dtds/podcast-1.0.dtd")
            ' As with description, the system's line breaks become "<br>", and that text is escaped
            ' when saved.
            xmlitunessummary.InnerText = tbitunessummary.Text.Replace(Environment.NewLine, "<br>")

            xmlitem.AppendChild(xmlitunessummary)
        End If

        If tbitunesduration.Text <> "" Then
            xmlitunesduration = xmldoc.CreateElement("itunes:duration", "http://www.itunes.com/dtds/podcast-1.0.dtd")
            xmlitunesduration.InnerText = tbitunesduration.Text
            xmlitem.AppendChild(xmlitunesduration)
        End If

        If tbituneskeywords.Text <> "" Then

            xmlituneskeywords = xmldoc.CreateElement("itunes:keywords", "http://www.itunes.com/dtds/podcast-1.0.dtd")
            xmlituneskeywords.InnerText = tbituneskeywords.Text
            xmlitem.AppendChild(xmlituneskeywords)
        End If

        ' The point text is copied as typed; its coordinate format is not checked here.
        If tbgeorsspoint.Text <> "" Then
            xmlgeorss = xmldoc.CreateElement("georss:point", "http://www.georss.org/georss")

            xmlgeorss.InnerText = tbgeorsspoint.Text
            xmlitem.AppendChild(xmlgeorss)

        End If


        ' The root is attached only after every check has passed, and the item goes in as its
        ' single child. Child order in the output follows the order of the AppendChild calls
        ' above.
        xmldoc.AppendChild(nodeRss)
        nodeRss.AppendChild(xmlitem)

        Return xmldoc

    End Function

    ''' <summary>
    ''' Builds an RFC 822 style pubDate from the date of FechaDato and the time of HoraDato. Day and
    ''' month names come from fixed English tables rather than culture formatting, so they stay
    ''' English whatever the current culture.
    ''' </summary>
    Private Function GeneraFecha(ByVal FechaDato As DateTime, ByVal HoraDato As DateTime) As String
        Dim pubdate As String
        Select Case FechaDato.DayOfWeek
            Case DayOfWeek.Monday
                pubdate = "Mon, "
            Case DayOfWeek.Tuesday
                pubdate = "Tue, "
            Case DayOfWeek.Wednesday
                pubdate = "Wed, "
            Case DayOfWeek.Thursday
                pubdate = "Thu, "
            Case DayOfWeek.Friday
                pubdate = "Fri, "
            Case DayOfWeek.Saturday
                pubdate = "Sat, "
            Case DayOfWeek.Sunday
                pubdate = "Sun, "
        End Select

        ' The "dd" format always gives two digits, so day 5 becomes "05".
        pubdate &= FechaDato.ToString("dd") & " "
        Select Case FechaDato.Month

            Case 1
                pubdate &= "Jan "
            Case 2
                pubdate &= "Feb "
            Case 3
                pubdate &= "Mar "
            Case 4
                pubdate &= "Apr "
            Case 5
                pubdate &= "May "
            Case 6
                pubdate &= "Jun "
            Case 7
                pubdate &= "Jul "
            Case 8
                pubdate &= "Aug "
            Case 9
                pubdate &= "Sep "
            Case 10
                pubdate &= "Oct "
            Case 11
                pubdate &= "Nov "
            Case 12
                pubdate &= "Dec "

        End Select

        ' Hours use the 24-hour "HH" format, so 3 PM gives "15". The "+0100" offset is a fixed
        ' string added whatever the DateTime's Kind or the season.
        pubdate &= FechaDato.ToString("yyyy") & " " & HoraDato.ToString("HH") & ":" & HoraDato.ToString("mm") & ":" & HoraDato.ToString("ss") & " +0100"

        Return pubdate

    End Function

    ''' <summary>
    ''' Copies the current link into the guid box; whether it is flagged as a permalink is still set
    ''' separately by cbIsPermalink.
    ''' </summary>
    Private Sub btguid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btguid.Click
        tbguid.Text = tblink.Text

    End Sub

End Class
