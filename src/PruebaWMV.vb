Public Class PruebaWMV

    'Desde dónde se lanzó la prueba: el link del item, el enclosure o, si ninguno, media:content
    Private desdeRss As Boolean
    Private desdeEnclosure As Boolean

    Public Sub LanzadoDesdeRss(ByVal valor As Boolean)
        desdeRss = valor
    End Sub

    Public Sub LanzadoDesdeEnclosure(ByVal valor As Boolean)
        desdeEnclosure = valor
    End Sub

    ''' <summary>
    ''' Pasa la url al reproductor y pone en el título qué elemento se está probando
    ''' </summary>
    Public Sub Reproduce(ByVal url As String)
        If desdeRss Then
            Me.Text = "Prueba de <link>"
        ElseIf desdeEnclosure Then
            Me.Text = "Prueba de <enclosure>"
        Else
            Me.Text = "Prueba de <media:content>"
        End If
        AxWindowsMediaPlayer1.URL = url
    End Sub

End Class
