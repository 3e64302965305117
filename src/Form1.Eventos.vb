' Event handlers for a Windows Forms editor that builds one RSS item: they read channel data from
' a source feed, turn input controls on and off, copy values between fields, switch between
' media-group slots, generate the item XML, derive an iTunes duration and preview remote images
' and media. The media-group buttons share the slot array and the selected-slot index: each click
' first stores the visible media fields into the slot being left (GuardaMedio), then loads the
' chosen slot (MuestraMedio), and only then records the new index. Both generate buttons take the
' document from GeneraXML and stop without showing anything when it returns Nothing; the indented
' variant also resets and then shows the utils warnings list. The player-preview handlers set
' PruebaWMV's two launch flags before showing it and calling Reproduce.
Imports System.Xml
Imports System.IO
Imports System.Net

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In VB the 6 is the upper index, so the array holds seven slots, 0 to 6; the group buttons
    ''' below use slots 0 to 5, and btitunesduration reads slot 0.
    ''' </summary>
    Private mediagroupmedios(6) As mediagroupmedio

    ''' <summary>
    ''' A través de este procedimiento se consigue seleccionar un fichero RSS de partida, 
    ''' con el objeto de rellenar algunos datos básicos
    ''' </summary>
    Private Sub btSource_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btSource.Click
        ' Loads a local RSS file chosen in ofdSource and fills the source title and URL boxes from
        ' the channel's title and link elements.
        Dim objXMLDoc As New XmlDocument
        Dim nodo As XmlNode

        If ofdSource.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' The Using block closes the file stream as soon as Load has parsed it, so the
                ' file is not held open while the nodes are read.
                Using fuente As Stream = ofdSource.OpenFile()
                    objXMLDoc.Load(fuente)
                End Using
                ' SelectSingleNode returns Nothing when the path does not match; reading InnerText
                ' on it then throws, and the Catch reports that as an unreadable file.
                nodo = objXMLDoc.SelectSingleNode("//channel/title")
                tbsourcetitle.Text = nodo.InnerText
                ' The title is assigned before the link is looked up, so a feed with a title but
                ' no link still fills the title box before the error message.
                nodo = objXMLDoc.SelectSingleNode("//channel/link")
                tbsourceurl.Text = nodo.InnerText
            Catch Excepcion As Exception
                MessageBox.Show("No se puede leer el fichero. El mensaje es: " & Excepcion.Message)
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Lee el RSS de la dirección escrita en la url de source y rellena el título con el del canal
    ''' </summary>
    Private Sub btsourceobtenerdeurl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btsourceobtenerdeurl.Click
        ' XmlDocument.Load with a string treats the text as a URI or file path and fetches it; a
        ' bad address, a download failure or malformed XML all end in the same message box.
        Dim objXMLDoc As New XmlDocument

        Try
            objXMLDoc.Load(tbsourceurl.Text)
            ' Only the title is refreshed here; the URL box keeps the text the user typed.
            tbsourcetitle.Text = objXMLDoc.SelectSingleNode("//channel/title").InnerText
        Catch Excepcion As Exception
            MessageBox.Show("No se puede leer el fichero. El mensaje es: " & Excepcion.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on any change of RbVoD, whether it becomes checked or unchecked, and applies the
    ''' on-demand layout: start and end pickers off, publish-date picker on.
    ''' </summary>
    Private Sub RbVoD_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbVoD.CheckedChanged
        dtpgstartFecha.Enabled = False
        dtpgstartHora.Enabled = False

        dtpgendFecha.Enabled = False
        dtpgendHora.Enabled = False

        dtpgpublishdateFecha.Enabled = True

    End Sub

    ''' <summary>
    ''' Mirror of RbVoD_CheckedChanged for a live item: start and end date/time pickers on,
    ''' publish-date picker off; it also runs on both check and uncheck.
    ''' </summary>
    Private Sub RbLive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RbLive.CheckedChanged
        dtpgstartFecha.Enabled = True
        dtpgstartHora.Enabled = True

        dtpgendFecha.Enabled = True
        dtpgendHora.Enabled = True

        dtpgpublishdateFecha.Enabled = False

    End Sub

    ''' <summary>
    ''' The publication date and time pickers are editable only while CbPubdate is checked.
    ''' </summary>
    Private Sub CbPubdate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbPubdate.CheckedChanged
        If CbPubdate.Checked Then
            dtppubdate.Enabled = True
            dtppubtime.Enabled = True
        Else
            dtppubdate.Enabled = False
            dtppubtime.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The five address boxes are editable only while the location is to be included.
    ''' </summary>
    Private Sub cbLocationIncluir_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbLocationIncluir.CheckedChanged
        If cbLocationIncluir.Checked Then
            TbCalle.Enabled = True
            TbLocalidad.Enabled = True
            TbCodigoPostal.Enabled = True
            TbPais.Enabled = True
            TbProvincia.Enabled = True
        Else
            TbCalle.Enabled = False
            TbLocalidad.Enabled = False
            TbCodigoPostal.Enabled = False
            TbPais.Enabled = False
            TbProvincia.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The copy buttons below fill a media or enclosure field from its main item counterpart; they
    ''' overwrite the target without asking.
    ''' </summary>
    Private Sub btCopiarmediatitle_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCopiarmediatitle.Click
        tbmediatitle.Text = tbtitle.Text
    End Sub

    Private Sub btCopiarmediadescription_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCopiarmediadescription.Click
        tbmediadescription.Text = tbdescription.Text
    End Sub

    Private Sub btCopiarmediathumbnail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCopiarmediathumbnail.Click
        ' The media thumbnail takes the first image-link box, Tbgimagelink00, not any of the
        ' others.
        tbmediathumbnailurl.Text = Tbgimagelink00.Text
    End Sub

    Private Sub btCopiarmediacontenturl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCopiarmediacontenturl.Click
        tbmediacontenturl.Text = tblink.Text
    End Sub

    Private Sub btCopiarmediacategory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCopiarmediacategory.Click
        ' Copies both category selections from the main item combos to the media combos.
        cbmediadirectriz.SelectedItem = cbdirectriz.SelectedItem
        cbmediaunesco.SelectedItem = cbunesco.SelectedItem
    End Sub

    ''' <summary>
    ''' The six slot buttons can only be used while the media group is enabled.
    ''' </summary>
    Private Sub cbmediagroupUsar_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbmediagroupUsar.CheckedChanged
        If cbmediagroupUsar.Checked Then
            btmediagroup1.Enabled = True
            btmediagroup2.Enabled = True
            btmediagroup3.Enabled = True
            btmediagroup4.Enabled = True
            btmediagroup5.Enabled = True
            btmediagroup6.Enabled = True
        Else
            btmediagroup1.Enabled = False
            btmediagroup2.Enabled = False
            btmediagroup3.Enabled = False
            btmediagroup4.Enabled = False
            btmediagroup5.Enabled = False
            btmediagroup6.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Dimensionamos el array de medios tomando como referencia el número de componentes 
    ''' del tipo mediagroupmedio que hemos definido. Asignamos el módulo seleccionado por
    ''' defecto al primero (índice de array 0)
    ''' </summary>
    Public Sub New()
        InitializeComponent()
        ' The selected slot starts at 0, so the first slot-button click saves the fields already
        ' on screen into slot 0 before loading the chosen slot.
        mediagroupmedioseleccionado = 0
    End Sub

    ''' <summary>
    ''' Example: with slot 0 showing, pressing btmediagroup3 runs GuardaMedio(0), MuestraMedio(2)
    ''' and sets the index to 2. Updating the index before GuardaMedio would store the screen into
    ''' the target slot and overwrite it. Pressing the button of the slot already shown saves it and
    ''' reloads the same data.
    ''' </summary>
    Private Sub btmediagroup1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmediagroup1.Click
        GuardaMedio(mediagroupmedioseleccionado)
        MuestraMedio(0)
        mediagroupmedioseleccionado = 0
    End Sub

    ''' <summary>
    ''' Same save, show, record sequence as btmediagroup1, for slot 1.
    ''' </summary>
    Private Sub btmediagroup2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmediagroup2.Click
        GuardaMedio(mediagroupmedioseleccionado)
        MuestraMedio(1)
        mediagroupmedioseleccionado = 1
    End Sub

    ''' <summary>
    ''' Same sequence for slot 2.
    ''' </summary>
    Private Sub btmediagroup3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmediagroup3.Click
        GuardaMedio(mediagroupmedioseleccionado)
        MuestraMedio(2)
        mediagroupmedioseleccionado = 2
    End Sub

    ''' <summary>
    ''' Same sequence for slot 3.
    ''' </summary>
    Private Sub btmediagroup4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmediagroup4.Click
        GuardaMedio(mediagroupmedioseleccionado)
        MuestraMedio(3)
        mediagroupmedioseleccionado = 3
    End Sub

    ''' <summary>
    ''' Same sequence for slot 4.
    ''' </summary>
    Private Sub btmediagroup5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmediagroup5.Click
        GuardaMedio(mediagroupmedioseleccionado)
        MuestraMedio(4)
        mediagroupmedioseleccionado = 4
    End Sub

    ''' <summary>
    ''' Same sequence for slot 5, the highest slot any button reaches.
    ''' </summary>
    Private Sub btmediagroup6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmediagroup6.Click
        GuardaMedio(mediagroupmedioseleccionado)
        MuestraMedio(5)
        mediagroupmedioseleccionado = 5
    End Sub

    ''' <summary>
    ''' Builds the item XML and shows it indented in resultadoitem, together with the warnings
    ''' gathered while it was generated.
    ''' </summary>
    Private Sub btgenerar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgenerar.Click
        Dim xmlsalida As XmlDocument
        Dim xmlsalidastringwriter As StringWriter
        Dim xmlsalidatextwriter As XmlTextWriter

        'Limpiamos el generador de warnings, por si hubiera residuos de la sesión anterior
        utils.clearWarnings()
        'Generamos el XML con los datos consignados en el formulario
        xmlsalida = GeneraXML()
        'Si el generador nos ha devuelto un valor nulo es que ha fallado
        If xmlsalida Is Nothing Then
            ' Nothing is shown and the warnings stay unread when generation fails.
            Exit Sub
        End If

        'Llevamos a cabo la generación como tal
        ' en la forma de texto con el resultado del generador XML,
        ' sin codificación y formateado de manera indentada para facilitar su comprensión
        resultadoitem.Show()
        ' The StringWriter collects the serialized text in memory; the XmlTextWriter over it adds
        ' the indentation.
        xmlsalidastringwriter = New StringWriter
        xmlsalidatextwriter = New XmlTextWriter(xmlsalidastringwriter)
        xmlsalidatextwriter.Formatting = Formatting.Indented
        xmlsalida.WriteTo(xmlsalidatextwriter)

        resultadoitem.mostrarxml(xmlsalidastringwriter.ToString)
        ' Warnings are read after GeneraXML has run, so the list holds only this run's entries
        ' because clearWarnings ran first.
        resultadoitem.mostrarwarnings(utils.showWarnings)


    End Sub

    ''' <summary>
    ''' Shows the item as one unindented line; unlike btgenerar it neither clears nor shows the
    ''' warnings list.
    ''' </summary>
    Private Sub btgenerarlinea_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgenerarlinea.Click
        Dim xmlsalida As XmlDocument

        'Generamos el XML con los datos consignados en el formulario
        xmlsalida = GeneraXML()
        'Si el generador nos ha devuelto un valor nulo es que ha fallado
        If xmlsalida Is Nothing Then
            Exit Sub
        End If

        ' The cut needs the literal text <item>, with no attributes, inside InnerXml; without it
        ' IndexOf returns -1 and Substring raises ArgumentOutOfRangeException.
        resultadoitem.Show()
        ' The single-line output drops what InnerXml holds before the item start tag (the rss
        ' start tag with its namespace declarations) and shows the rest, so it starts with <item>.
        resultadoitem.mostrarxml(xmlsalida.InnerXml.Substring(xmlsalida.InnerXml.IndexOf("<item>")))

    End Sub

    Private Sub btitunesauthor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btitunesauthor.Click
        tbitunesauthor.Text = tbauthor2.Text
    End Sub

    Private Sub btitunessummary_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btitunessummary.Click
        tbitunessummary.Text = tbdescription.Text
    End Sub

    ''' <summary>
    ''' Turns a duration in seconds from the media fields into an hh:mm:ss text for the iTunes
    ''' duration box.
    ''' </summary>
    Private Sub btitunesduration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btitunesduration.Click
        Dim horas, minutos, segundos As Integer
        Dim duration As Integer = 0

        Try
            If cbmediagroupUsar.Checked Then
                ' With the media group on, slot 0's duration is used whatever slot is currently
                ' displayed.
                duration = mediagroupmedios(0).duration
            Else
                ' The text is converted to Integer implicitly; empty or non-numeric text throws,
                ' and the Catch shows the invalid-time message and leaves the iTunes box
                ' unchanged.
                duration = tbmediacontentduration.Text
            End If
        Catch
            MsgBox("No se detecta un tiempo válido en los parámetros de Yahoo Media", MsgBoxStyle.Critical, "Error de tipo de parámetro")
            Exit Sub
        End Try

        'Calculado al estilo de los datos estadounidenses: eliminando días
        horas = duration \ 3600
        ' Integer division peels off whole hours, then whole minutes from the remainder. Example:
        ' 3725 s gives 1 h, (3725 - 3600) \ 60 = 2 min and 3725 - 3600 - 120 = 5 s, shown as
        ' 01:02:05.
        minutos = (duration - horas * 3600) \ 60
        segundos = duration - horas * 3600 - minutos * 60

        ' The "00" format pads to at least two digits but does not cap them, so 360000 s shows as
        ' 100:00:00.
        tbitunesduration.Text = horas.ToString("00") & ":" & minutos.ToString("00") & ":" & segundos.ToString("00")
    End Sub

    Private Sub btituneskeyword_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btituneskeyword.Click
        tbituneskeywords.Text = tbmediakeywords.Text

    End Sub

    ''' <summary>
    ''' The flags tell PruebaWMV which field launched it, here the item link (RSS true, enclosure
    ''' false), and are set before the window is shown and playback starts.
    ''' </summary>
    Private Sub btTestLink_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btTestLink.Click
        PruebaWMV.LanzadoDesdeRss(True)
        PruebaWMV.LanzadoDesdeEnclosure(False)
        PruebaWMV.Show()
        PruebaWMV.Reproduce(tblink.Text)
    End Sub

    ''' <summary>
    ''' Same preview sequence for the media content URL, with both launch flags false.
    ''' </summary>
    Private Sub btmediacontentProbar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmediacontentProbar.Click
        PruebaWMV.LanzadoDesdeRss(False)
        PruebaWMV.LanzadoDesdeEnclosure(False)
        PruebaWMV.Show()
        PruebaWMV.Reproduce(tbmediacontenturl.Text)
    End Sub

    ''' <summary>
    ''' Downloads the media thumbnail, previews it and writes its pixel height and width into the
    ''' size boxes.
    ''' </summary>
    Private Sub btCalcularmediathumbnail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btCalcularmediathumbnail.Click
        ' Skips an empty box and the literal placeholder text "url". And evaluates both
        ' comparisons, which is harmless here.
        If tbmediathumbnailurl.Text <> "" And tbmediathumbnailurl.Text <> "url" Then
            Try
                Dim LECT_IMAGEN As MemoryStream
                Dim objWebClient As New System.Net.WebClient

                ' A WebException reports the HTTP error. Bytes that do not decode as an image
                ' are reported by the last Catch.
                LECT_IMAGEN = New MemoryStream(objWebClient.DownloadData(tbmediathumbnailurl.Text))
                ' The MemoryStream is left open because a GDI+ image created from a stream needs
                ' that stream for as long as the image is used.
                PBmediathumbnail.Image = System.Drawing.Bitmap.FromStream(LECT_IMAGEN)

                ' The integer sizes go into the text boxes through implicit conversion to String.
                tbmediathumbnailheight.Text = PBmediathumbnail.Image.Height
                tbmediathumbnailwidth.Text = PBmediathumbnail.Image.Width
            Catch WebExcp As WebException
                ' The inner Try covers a WebException with no usable HTTP response: Response is
                ' Nothing after a connection failure or timeout and is not an HttpWebResponse for
                ' other schemes, so the cast or StatusCode throws and the generic message is shown
                ' instead.
                Try
                    MsgBox("La consulta web devolvió un error " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusCode & " --> " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusDescription, MsgBoxStyle.Critical, "Error de consulta http")
                Catch
                    MsgBox("La consulta web contiene errores y no se obtuvo respuesta" & vbNewLine)
                End Try
            Catch Excepcion As Exception
                ' Reached when the bytes do not decode as an image, or by any other non-web error
                ' while downloading or reading the size.
                MsgBox("La URL " & tbmediathumbnailurl.Text & " no devolvió una imagen válida", MsgBoxStyle.Critical, "Error de consulta http")
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Tests each of the ten gallery image links, 00 to 09, independently, loading each into its
    ''' picture box. Failures are appended to Mensaje instead of stopping, so one bad URL does not
    ''' block the rest, and all are reported in a single box.
    ''' </summary>
    Private Sub btgimagelinkprobar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgimagelinkprobar.Click
        Dim objWebClient As WebClient
        Dim LECT_IMAGEN As MemoryStream
        ' Starts empty so its length at the end tells whether any link failed.
        Dim Mensaje As String = ""

        ' Empty boxes are skipped without a message; every block below repeats this pattern for
        ' the next link and picture box.
        If Tbgimagelink00.Text <> "" Then
            Try
                objWebClient = New System.Net.WebClient
                LECT_IMAGEN = New MemoryStream(objWebClient.DownloadData(Tbgimagelink00.Text))
                PBgimagelink00.Image = System.Drawing.Bitmap.FromStream(LECT_IMAGEN)
                ' Clearing the references only drops them; the stream is still used by the image
                ' now in the picture box.
                objWebClient = Nothing
                LECT_IMAGEN = Nothing
            Catch WebExcp As WebException
                Try
                    ' Same Response check as the thumbnail handler: a missing or non-HTTP response
                    ' makes the inner Catch record the no-response message instead.
                    Mensaje = Mensaje & "La URL " & Tbgimagelink00.Text & " devolvió un error " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusCode & " --> " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusDescription & vbNewLine
                Catch
                    Mensaje = Mensaje & "La URL " & Tbgimagelink00.Text & " contiene errores y no se obtuvo respuesta" & vbNewLine
                End Try
            Catch Excepcion As Exception
                ' Non-image bytes end here; the picture box keeps its previous image.
                Mensaje = Mensaje & "La URL " & Tbgimagelink00.Text & " no devolvió una imagen válida" & vbNewLine
            End Try
        End If

        ' Link 01, same handling as link 00.
        If Tbgimagelink01.Text <> "" Then
            Try
                objWebClient = New System.Net.WebClient
                LECT_IMAGEN = New MemoryStream(objWebClient.DownloadData(Tbgimagelink01.Text))
                PBgimagelink01.Image = System.Drawing.Bitmap.FromStream(LECT_IMAGEN)
                objWebClient = Nothing
                LECT_IMAGEN = Nothing
            Catch WebExcp As WebException
                Try
                    Mensaje = Mensaje & "La URL " & Tbgimagelink01.Text & " devolvió un error " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusCode & " --> " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusDescription & vbNewLine
                Catch
                    Mensaje = Mensaje & "La URL " & Tbgimagelink01.Text & " contiene errores y no se obtuvo respuesta" & vbNewLine
                End Try
            Catch Excepcion As Exception
                Mensaje = Mensaje & "La URL " & Tbgimagelink01.Text & " no devolvió una imagen válida" & vbNewLine
            End Try
        End If

        ' Link 02, same handling.
        If Tbgimagelink02.Text <> "" Then
            Try
                objWebClient = New System.Net.WebClient
                LECT_IMAGEN = New MemoryStream(objWebClient.DownloadData(Tbgimagelink02.Text))
                PBgimagelink02.Image = System.Drawing.Bitmap.FromStream(LECT_IMAGEN)
                objWebClient = Nothing
                LECT_IMAGEN = Nothing
            Catch WebExcp As WebException
                Try
                    Mensaje = Mensaje & "La URL " & Tbgimagelink02.Text & " devolvió un error " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusCode & " --> " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusDescription & vbNewLine
                Catch
                    Mensaje = Mensaje & "La URL " & Tbgimagelink02.Text & " contiene errores y no se obtuvo respuesta" & vbNewLine
                End Try
            Catch Excepcion As Exception
                Mensaje = Mensaje & "La URL " & Tbgimagelink02.Text & " no devolvió una imagen válida" & vbNewLine
            End Try
        End If

        ' Link 03, same handling.
        If Tbgimagelink03.Text <> "" Then
            Try
                objWebClient = New System.Net.WebClient
                LECT_IMAGEN = New MemoryStream(objWebClient.DownloadData(Tbgimagelink03.Text))
                PBgimagelink03.Image = System.Drawing.Bitmap.FromStream(LECT_IMAGEN)
                objWebClient = Nothing
                LECT_IMAGEN = Nothing
            Catch WebExcp As WebException
                Try
                    Mensaje = Mensaje & "La URL " & Tbgimagelink03.Text & " devolvió un error " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusCode & " --> " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusDescription & vbNewLine
                Catch
                    Mensaje = Mensaje & "La URL " & Tbgimagelink03.Text & " contiene errores y no se obtuvo respuesta" & vbNewLine
                End Try
            Catch Excepcion As Exception
                Mensaje = Mensaje & "La URL " & Tbgimagelink03.Text & " no devolvió una imagen válida" & vbNewLine
            End Try
        End If

        ' Link 04, same handling.
        If Tbgimagelink04.Text <> "" Then
            Try
                objWebClient = New System.Net.WebClient
                LECT_IMAGEN = New MemoryStream(objWebClient.DownloadData(Tbgimagelink04.Text))
                PBgimagelink04.Image = System.Drawing.Bitmap.FromStream(LECT_IMAGEN)
                objWebClient = Nothing
                LECT_IMAGEN = Nothing
            Catch WebExcp As WebException
                Try
                    Mensaje = Mensaje & "La URL " & Tbgimagelink04.Text & " devolvió un error " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusCode & " --> " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusDescription & vbNewLine
                Catch
                    Mensaje = Mensaje & "La URL " & Tbgimagelink04.Text & " contiene errores y no se obtuvo respuesta" & vbNewLine
                End Try
            Catch Excepcion As Exception
                Mensaje = Mensaje & "La URL " & Tbgimagelink04.Text & " no devolvió una imagen válida" & vbNewLine
            End Try
        End If

        ' Link 05, same handling.
        If Tbgimagelink05.Text <> "" Then
            Try
                objWebClient = New System.Net.WebClient
                LECT_IMAGEN = New MemoryStream(objWebClient.DownloadData(Tbgimagelink05.Text))
                PBgimagelink05.Image = System.Drawing.Bitmap.FromStream(LECT_IMAGEN)
                objWebClient = Nothing
                LECT_IMAGEN = Nothing
            Catch WebExcp As WebException
                Try
                    Mensaje = Mensaje & "La URL " & Tbgimagelink05.Text & " devolvió un error " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusCode & " --> " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusDescription & vbNewLine
                Catch
                    Mensaje = Mensaje & "La URL " & Tbgimagelink05.Text & " contiene errores y no se obtuvo respuesta" & vbNewLine
                End Try
            Catch Excepcion As Exception
                Mensaje = Mensaje & "La URL " & Tbgimagelink05.Text & " no devolvió una imagen válida" & vbNewLine
            End Try
        End If

        ' Link 06, same handling.
        If Tbgimagelink06.Text <> "" Then
            Try
                objWebClient = New System.Net.WebClient
                LECT_IMAGEN = New MemoryStream(objWebClient.DownloadData(Tbgimagelink06.Text))
                PBgimagelink06.Image = System.Drawing.Bitmap.FromStream(LECT_IMAGEN)
                objWebClient = Nothing
                LECT_IMAGEN = Nothing
            Catch WebExcp As WebException
                Try
                    Mensaje = Mensaje & "La URL " & Tbgimagelink06.Text & " devolvió un error " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusCode & " --> " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusDescription & vbNewLine
                Catch
                    Mensaje = Mensaje & "La URL " & Tbgimagelink06.Text & " contiene errores y no se obtuvo respuesta" & vbNewLine
                End Try
            Catch Excepcion As Exception
                Mensaje = Mensaje & "La URL " & Tbgimagelink06.Text & " no devolvió una imagen válida" & vbNewLine
            End Try
        End If

        ' Link 07, same handling.
        If Tbgimagelink07.Text <> "" Then
            Try
                objWebClient = New System.Net.WebClient
                LECT_IMAGEN = New MemoryStream(objWebClient.DownloadData(Tbgimagelink07.Text))
                PBgimagelink07.Image = System.Drawing.Bitmap.FromStream(LECT_IMAGEN)
                objWebClient = Nothing
                LECT_IMAGEN = Nothing
            Catch WebExcp As WebException
                Try
                    Mensaje = Mensaje & "La URL " & Tbgimagelink07.Text & " devolvió un error " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusCode & " --> " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusDescription & vbNewLine
                Catch
                    Mensaje = Mensaje & "La URL " & Tbgimagelink07.Text & " contiene errores y no se obtuvo respuesta" & vbNewLine
                End Try
            Catch Excepcion As Exception
                Mensaje = Mensaje & "La URL " & Tbgimagelink07.Text & " no devolvió una imagen válida" & vbNewLine
            End Try
        End If

        ' Link 08, same handling.
        If Tbgimagelink08.Text <> "" Then
            Try
                objWebClient = New System.Net.WebClient
                LECT_IMAGEN = New MemoryStream(objWebClient.DownloadData(Tbgimagelink08.Text))
                PBgimagelink08.Image = System.Drawing.Bitmap.FromStream(LECT_IMAGEN)
                objWebClient = Nothing
                LECT_IMAGEN = Nothing
            Catch WebExcp As WebException
                Try
                    Mensaje = Mensaje & "La URL " & Tbgimagelink08.Text & " devolvió un error " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusCode & " --> " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusDescription & vbNewLine
                Catch
                    Mensaje = Mensaje & "La URL " & Tbgimagelink08.Text & " contiene errores y no se obtuvo respuesta" & vbNewLine
                End Try
            Catch Excepcion As Exception
                Mensaje = Mensaje & "La URL " & Tbgimagelink08.Text & " no devolvió una imagen válida" & vbNewLine
            End Try
        End If


        ' Link 09, the last box tested.
        If Tbgimagelink09.Text <> "" Then
            Try
                objWebClient = New System.Net.WebClient
                LECT_IMAGEN = New MemoryStream(objWebClient.DownloadData(Tbgimagelink09.Text))
                PBgimagelink09.Image = System.Drawing.Bitmap.FromStream(LECT_IMAGEN)
                objWebClient = Nothing
                LECT_IMAGEN = Nothing
            Catch WebExcp As WebException
                Try
                    Mensaje = Mensaje & "La URL " & Tbgimagelink09.Text & " devolvió un error " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusCode & " --> " & CType(WebExcp.Response, System.Net.HttpWebResponse).StatusDescription & vbNewLine
                Catch
                    Mensaje = Mensaje & "La URL " & Tbgimagelink09.Text & " contiene errores y no se obtuvo respuesta" & vbNewLine
                End Try
            Catch Excepcion As Exception
                Mensaje = Mensaje & "La URL " & Tbgimagelink09.Text & " no devolvió una imagen válida" & vbNewLine
            End Try
        End If

        ' The box appears only if at least one link failed; each recorded line already ends with a
        ' new line.
        If Mensaje.Length <> 0 Then
            MsgBox(Mensaje, vbInformation, "Error en URL")
        End If

    End Sub

    ''' <summary>
    ''' The enclosure URL takes the item link as is.
    ''' </summary>
    Private Sub btenclosurecopiar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btenclosurecopiar.Click
        tbenclosure.Text = tblink.Text
    End Sub

    ''' <summary>
    ''' Fills the enclosure type combo with the MIME types for the URL's extension, selects the
    ''' first one and then plays the enclosure in PruebaWMV.
    ''' </summary>
    Private Sub btenclosureprobar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btenclosureprobar.Click
        Dim listamime() As String
        Dim tipomime As String

        'Se limpia la combo de tipos mime y se carga con los tipos recibidos
        cbenclosuretype.Items.Clear()
        ' The extension is everything after the last dot. Example: ".../video.wmv" gives "wmv".
        ' With no dot LastIndexOf returns -1, so +1 gives 0 and the whole text is passed. The
        ' result is a list separated by "#", and Split always returns at least one element, an
        ' empty one when the string is empty.
        listamime = utils.DevuelveTiposMIME(tbenclosure.Text.Substring(tbenclosure.Text.LastIndexOf(".") + 1)).Split(New Char() {"#"c})
        For Each tipomime In listamime
            ' Contains skips repeated types, so each MIME type appears once in the combo.
            If Not cbenclosuretype.Items.Contains(tipomime) Then
                cbenclosuretype.Items.Add(tipomime)
            End If
        Next
        ' The first type is preselected so the combo is not left empty after being cleared.
        If cbenclosuretype.Items.Count > 0 Then
            cbenclosuretype.SelectedIndex = 0
        End If


        ' Launch flags mark the enclosure as the source (RSS false, enclosure true) before the
        ' preview is shown and started.
        PruebaWMV.LanzadoDesdeRss(False)
        PruebaWMV.LanzadoDesdeEnclosure(True)
        PruebaWMV.Show()
        PruebaWMV.Reproduce(tbenclosure.Text)
    End Sub

End Class
