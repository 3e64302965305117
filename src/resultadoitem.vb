Public Class resultadoitem

    ''' <summary>
    ''' Muestra el XML generado
    ''' </summary>
    Public Sub mostrarxml(ByVal texto As String)
        ' Mono's TextBox throws when its text is replaced under an old selection: collapse it first.
        tbresultado.Select(0, 0)
        tbresultado.Text = texto
    End Sub

    ''' <summary>
    ''' Muestra los avisos que se produjeron al generar el XML
    ''' </summary>
    Public Sub mostrarwarnings(ByVal texto As String)
        ' Mono's TextBox throws when its text is replaced under an old selection: collapse it first.
        tbwarnings.Select(0, 0)
        tbwarnings.Text = texto
    End Sub

End Class
