Public Class resultadoitem

    ''' <summary>
    ''' Muestra el XML generado
    ''' </summary>
    Public Sub mostrarxml(ByVal texto As String)
        tbresultado.Text = texto
    End Sub

    ''' <summary>
    ''' Muestra los avisos que se produjeron al generar el XML
    ''' </summary>
    Public Sub mostrarwarnings(ByVal texto As String)
        tbwarnings.Text = texto
    End Sub

End Class
