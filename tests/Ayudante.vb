Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

'Los formularios se manejan de uno en uno
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Lo que comparten las pruebas: abrir Form1, pulsar sus botones, cerrar los cuadros modales y
''' servir ficheros desde 127.0.0.1
''' </summary>
Friend Module Ayudante

    Function Abre() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    ReadOnly Property Resultado As resultadoitem
        Get
            Return Global.obtadex.My.MyProject.Forms.resultadoitem
        End Get
    End Property

    ReadOnly Property Reproductor As PruebaWMV
        Get
            Return Global.obtadex.My.MyProject.Forms.PruebaWMV
        End Get
    End Property

    ''' <summary>
    ''' Pulsa el botón, que no debe abrir ningún cuadro de mensaje
    ''' </summary>
    Sub Pulsa(ByVal boton As Button)
        Assert.Empty(PulsaConDialogos(boton))
    End Sub

    ''' <summary>
    ''' Selecciona la pestaña que contiene el botón y lo pulsa mientras otro hilo atiende los
    ''' cuadros modales que abra: de un cuadro de mensaje guarda el texto y lo cierra; cualquier
    ''' otro se lo pasa a responde (o lo cierra). Devuelve los textos de los cuadros de mensaje.
    ''' </summary>
    Function PulsaConDialogos(ByVal boton As Button, Optional ByVal responde As Action(Of Form) = Nothing) As List(Of String)
        Dim textos As New List(Of String)
        Dim atendidos As New HashSet(Of Form)
        Dim terminado As Boolean = False
        Dim vigilante As New Thread(
            Sub()
                Do Until terminado
                    Thread.Sleep(100)
                    Try
                        'Se actúa sobre el cuadro mientras siga abierto: una orden que llega antes de
                        'que el cuadro atienda sus mensajes se pierde
                        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToArray
                            If frm.Modal And frm.Visible Then
                                Dim campo = frm.GetType.GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
                                If campo IsNot Nothing Then
                                    If atendidos.Add(frm) Then textos.Add(CStr(campo.GetValue(frm)))
                                    frm.BeginInvoke(New MethodInvoker(AddressOf frm.Close))
                                ElseIf responde IsNot Nothing Then
                                    frm.BeginInvoke(New MethodInvoker(Sub() responde(frm)))
                                Else
                                    frm.BeginInvoke(New MethodInvoker(AddressOf frm.Close))
                                End If
                            End If
                        Next
                    Catch ex As InvalidOperationException
                        'La lista de formularios cambió mientras se recorría: se vuelve a mirar
                    End Try
                Loop
            End Sub)
        vigilante.Start()
        Try
            Dim padre As Control = boton.Parent
            Do Until padre Is Nothing OrElse TypeOf padre Is TabPage
                padre = padre.Parent
            Loop
            If padre IsNot Nothing Then CType(padre.Parent, TabControl).SelectedTab = padre
            boton.PerformClick()
        Finally
            terminado = True
            vigilante.Join()
        End Try
        Return textos
    End Function

    ''' <summary>
    ''' Acepta el cuadro de abrir fichero de Mono cuando ha terminado de leer la carpeta: aceptarlo
    ''' mientras la lee lo bloquea. Si aún la lee, no hace nada y el vigilante lo vuelve a intentar.
    ''' </summary>
    Sub AceptaFichero(ByVal cuadro As FileDialog, ByVal dialogo As Form)
        Dim privado = BindingFlags.Instance Or BindingFlags.NonPublic
        Dim carpeta = GetType(FileDialog).GetField("vfs", privado).GetValue(cuadro)
        Dim lector = CType(carpeta.GetType.GetField("worker", privado).GetValue(carpeta), Thread)
        If lector Is Nothing OrElse Not lector.IsAlive Then dialogo.AcceptButton.PerformClick()
    End Sub

    ''' <summary>
    ''' Los datos obligatorios del item: title, link, una categoría y VoD
    ''' </summary>
    Sub RellenaMinimo(ByVal f As Form1)
        f.tbtitle.Text = "Título"
        f.tblink.Text = "http://127.0.0.1/video"
        f.cbdirectriz.SelectedIndex = 0
        f.RbVoD.Checked = True
    End Sub

    ''' <summary>
    ''' Un PNG hecho en la prueba
    ''' </summary>
    Function Png(ByVal ancho As Integer, ByVal alto As Integer) As Byte()
        Using imagen As New System.Drawing.Bitmap(ancho, alto), memoria As New IO.MemoryStream
            imagen.Save(memoria, System.Drawing.Imaging.ImageFormat.Png)
            Return memoria.ToArray
        End Using
    End Function

    ''' <summary>
    ''' Sirve desde 127.0.0.1, en un puerto libre, el contenido dado para cada ruta; cualquier otra
    ''' ruta responde 404
    ''' </summary>
    Class Servidor
        Implements IDisposable

        Private ReadOnly oyente As New HttpListener
        Public ReadOnly Raiz As String

        Sub New(ByVal contenidos As Dictionary(Of String, Byte()))
            Raiz = "http://127.0.0.1:" & PuertoLibre() & "/"
            oyente.Prefixes.Add(Raiz)
            oyente.Start()
            Dim hilo As New Thread(Sub() Atiende(contenidos))
            hilo.IsBackground = True
            hilo.Start()
        End Sub

        Private Sub Atiende(ByVal contenidos As Dictionary(Of String, Byte()))
            Do
                Dim contexto As HttpListenerContext
                Try
                    contexto = oyente.GetContext()
                Catch
                    Exit Do
                End Try
                Dim cuerpo As Byte() = Nothing
                If contenidos.TryGetValue(contexto.Request.Url.AbsolutePath.TrimStart("/"c), cuerpo) Then
                    contexto.Response.OutputStream.Write(cuerpo, 0, cuerpo.Length)
                Else
                    contexto.Response.StatusCode = 404
                End If
                contexto.Response.Close()
            Loop
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            oyente.Close()
        End Sub
    End Class

    Function PuertoLibre() As Integer
        Dim sonda As New TcpListener(IPAddress.Loopback, 0)
        sonda.Start()
        Dim puerto = CType(sonda.LocalEndpoint, IPEndPoint).Port
        sonda.Stop()
        Return puerto
    End Function

End Module
